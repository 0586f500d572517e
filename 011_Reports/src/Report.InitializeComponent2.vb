Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        'Text18
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.46, 0.01, 0.64, 0.2)
        Me.Text18.Guid = "f0a1c73534d44af08020d8d39d2c0c38"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, ",", 3, False, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text45
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.61, 0, 0.67, 0.2)
        Me.Text45.Guid = "71cfb135131e45eea02a341a04cb1b98"
        Me.Text45.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, AddressOf Me.Text45__GetValue
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8)
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text47
        Me.Text47 = New Stimulsoft.Report.Components.StiText
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.84, 0, 0.76, 0.2)
        Me.Text47.Guid = "417f68067b8e423bbfc5acddc96778c0"
        Me.Text47.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, AddressOf Me.Text47__GetValue
        Me.Text47.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 8)
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text48
        Me.Text48 = New Stimulsoft.Report.Components.StiText
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 0, 0.56, 0.2)
        Me.Text48.Guid = "61db5745b6da4ac4835f85c7db9c00a8"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, AddressOf Me.Text48__GetValue
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8)
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text60
        Me.Text60 = New Stimulsoft.Report.Components.StiText
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.13, 0, 0.69, 0.2)
        Me.Text60.Guid = "2577ba29342343649199be242fee0133"
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, AddressOf Me.Text60__GetValue
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 8)
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 4, ",", 3, False, False, " ")
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text12
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        Me.Text12.CanGrow = True
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.46, -0.01, 2.66, 0.2)
        Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, AddressOf Me.Text12__GetValue
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text62
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.19, 0.01, 0.27, 0.2)
        Me.Text62.Guid = "b133060c35ed440a804a4297be8cbbd2"
        Me.Text62.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, AddressOf Me.Text62__GetValue
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text62.Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text61
        Me.Text61 = New Stimulsoft.Report.Components.StiText
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 0.01, 0.32, 0.2)
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, AddressOf Me.Text61__GetValue
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8)
        Me.Text61.Guid = Nothing
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text19
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.CanGrow = True
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 0.01, 0.46, 0.19)
        Me.Text19.Guid = "cb23e256fb6b4e7786f038f8787e111f"
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, AddressOf Me.Text19__GetValue
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'StartPointPrimitive13
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.37, -0.02, 0, 0)
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "c69a640a68444ae5ad63d48508f4801a"
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        'EndPointPrimitive13
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.37, 0.21, 0, 0)
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "c69a640a68444ae5ad63d48508f4801a"
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        'StartPointPrimitive15
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.09, -0.02, 0, 0)
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "b4313cb49c514f1a8a941064fd5f75b5"
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        'EndPointPrimitive15
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.09, 0.21, 0, 0)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "b4313cb49c514f1a8a941064fd5f75b5"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        'Data1
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        'GroupFooter1
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.2, 7.79, 1.24)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        'Text1
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.04, 1.1, 0.2)
        Me.Text1.Guid = "c6c663ae107247189df5c7f911258018"
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, AddressOf Me.Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text54
        Me.Text54 = New Stimulsoft.Report.Components.StiText
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.82, 0.03, 0.76, 0.2)
        Me.Text54.Guid = "1791c08664914d4287d688cb89fe87df"
        Me.Text54.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, AddressOf Me.Text54__GetValue
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text55
        Me.Text55 = New Stimulsoft.Report.Components.StiText
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 0.03, 0.56, 0.2)
        Me.Text55.Guid = "4e49e66aa96e44d6be0916b200d927b7"
        Me.Text55.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, AddressOf Me.Text55__GetValue
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text16
        Me.Text16 = New Stimulsoft.Report.Components.StiText
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.56, 0.03, 0.72, 0.2)
        Me.Text16.Guid = "ad8e4ea5c6774d92bfe4c96a3c90977e"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, AddressOf Me.Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text53
        Me.Text53 = New Stimulsoft.Report.Components.StiText
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 0.04, 0.72, 0.2)
        Me.Text53.Guid = "ca30e0a87ae74c64901acdcb10dc95f9"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, AddressOf Me.Text53__GetValue
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text56
        Me.Text56 = New Stimulsoft.Report.Components.StiText
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.92, 0.04, 0.76, 0.2)
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, AddressOf Me.Text56__GetValue
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text56.Guid = Nothing
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text59
        Me.Text59 = New Stimulsoft.Report.Components.StiText
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.43, 0.04, 0.16, 0.2)
        Me.Text59.Guid = "1c504e08f8574dc5bc884585221d7823"
        Me.Text59.Name = "Text59"
        AddHandler Me.Text59.GetValue, AddressOf Me.Text59__GetValue
        Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text22
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.72, 2.01, 0.18)
        Me.Text22.Guid = "2e345dcd42ab46fa9c1cec8d0f60cfe1"
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text23
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.72, 0.54, 0.39)
        Me.Text23.Guid = "37759e7fdabe4cc9924109b9bc862cce"
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text33
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.9, 2.01, 0.21)
        Me.Text33.Guid = "1974ca94f90f4df49529e4e7a89f0f17"
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Me.Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text69
        Me.Text69 = New Stimulsoft.Report.Components.StiText
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.59, 0.72, 0.71, 0.18)
        Me.Text69.Guid = "639f0520b3704999a7f8f4d314afb462"
        Me.Text69.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, AddressOf Me.Text69__GetValue
        Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text69.Interaction = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text70
        Me.Text70 = New Stimulsoft.Report.Components.StiText
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 0.72, 0.52, 0.18)
        Me.Text70.Guid = "d2b871abc5ad44ad847064e04e6bdfcd"
        Me.Text70.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text70.Name = "Text70"
        AddHandler Me.Text70.GetValue, AddressOf Me.Text70__GetValue
        Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text70.Interaction = Nothing
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text71
        Me.Text71 = New Stimulsoft.Report.Components.StiText
        Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.57, 0.72, 2.01, 0.18)
        Me.Text71.Guid = "2d276b40546c483196b816a25d1777c5"
        Me.Text71.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text71.Name = "Text71"
        AddHandler Me.Text71.GetValue, AddressOf Me.Text71__GetValue
        Me.Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text71.Interaction = Nothing
        Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text74
        Me.Text74 = New Stimulsoft.Report.Components.StiText
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.01, 0.72, 0.71, 0.18)
        Me.Text74.Guid = "1aee43583b604f8cb0b5f64b11d65edd"
        Me.Text74.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text74.Name = "Text74"
        AddHandler Me.Text74.GetValue, AddressOf Me.Text74__GetValue
        Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text74.Interaction = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text67
        Me.Text67 = New Stimulsoft.Report.Components.StiText
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.88, 0.51, 2.9, 0.2)
        Me.Text67.Guid = "066d5489ea6948018f896f8b4c5464fc"
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, AddressOf Me.Text67__GetValue
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text67.Interaction = Nothing
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text21
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.43, 0.5, 0.46, 0.2)
        Me.Text21.Guid = "ca3bbe4191be42898820b34495eaa721"
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, AddressOf Me.Text21__GetValue
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text30
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.48, 0.89, 2.51, 0.2)
        Me.Text30.Guid = "e6fdf652b6ba457ea1ad6e59d14d4749"
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, AddressOf Me.Text30__GetValue
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'HorizontalLine2
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0, 7.27, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Guid = "0121c6362662400da296580c12c8834c"
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        'HorizontalLine17
        Me.HorizontalLine17 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.72, 3.98, 0.01)
        Me.HorizontalLine17.Color = System.Drawing.Color.Black
        Me.HorizontalLine17.Guid = "41f78abea2ca4717926575e6d40aae6d"
        Me.HorizontalLine17.Name = "HorizontalLine17"
        Me.HorizontalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine17.Interaction = Nothing
        Me.HorizontalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        'HorizontalLine18
        Me.HorizontalLine18 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 1.11, 3.98, 0.01)
        Me.HorizontalLine18.Color = System.Drawing.Color.Black
        Me.HorizontalLine18.Guid = "bd0f85933e564eeba61d278ded886668"
        Me.HorizontalLine18.Name = "HorizontalLine18"
        Me.HorizontalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine18.Interaction = Nothing
        Me.HorizontalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        'HorizontalLinePrimitive1
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.45, 1.11, 3.27, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Guid = "3c0579434b134e5e927ce987f8ed2be9"
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        'HorizontalLinePrimitive2
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.45, 0.72, 3.27, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Guid = "f3cb7437a8d147a5aa85bf825eed5c9d"
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        'StartPointPrimitive3
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.72, 0, 0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "0c40e6e4577b4224b051088c19488dd9"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        'EndPointPrimitive3
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 1.11, 0, 0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "0c40e6e4577b4224b051088c19488dd9"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        'StartPointPrimitive5
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 0.72, 0, 0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "a1ffa5367d9e45b18fd938dc037a7951"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        'EndPointPrimitive5
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.58, 1.11, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "a1ffa5367d9e45b18fd938dc037a7951"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        'StartPointPrimitive7
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.59, 0.72, 0, 0)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "4026e1963d284785acecf6dbd8ab5be4"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        'EndPointPrimitive7
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.59, 1.11, 0, 0)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "4026e1963d284785acecf6dbd8ab5be4"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        'StartPointPrimitive8
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.45, 0.72, 0, 0)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "ce709a720287454a9072e8c4c583f170"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        'EndPointPrimitive8
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.45, 1.11, 0, 0)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "ce709a720287454a9072e8c4c583f170"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        'StartPointPrimitive9
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.02, 0.72, 0, 0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "47028509699f4aeca69500b63838ad81"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        'EndPointPrimitive9
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.02, 1.11, 0, 0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "47028509699f4aeca69500b63838ad81"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        'StartPointPrimitive10
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.3, 0.72, 0, 0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "58e66dae48f3497599b1e4c65fc810c7"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        'EndPointPrimitive10
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.3, 1.11, 0, 0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "58e66dae48f3497599b1e4c65fc810c7"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        'StartPointPrimitive11
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.01, 0.72, 0, 0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "39051b0e4a724b23815131d229764d9e"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        'EndPointPrimitive11
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.01, 1.11, 0, 0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "39051b0e4a724b23815131d229764d9e"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        'StartPointPrimitive12
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.72, 0.72, 0, 0)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "be019a02b596412db1b9a862b20ab87f"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        'EndPointPrimitive12
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.72, 1.11, 0, 0)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "be019a02b596412db1b9a862b20ab87f"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        'GroupFooter1
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        'GroupHeaderBand1
        Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4.74, 7.79, 0.03)
        AddHandler Me.GroupHeaderBand1.GetValue, AddressOf Me.GroupHeaderBand1__GetValue
        AddHandler Me.GroupHeaderBand1.BeforePrint, New System.EventHandler(AddressOf Me.GroupHeaderBand1_Conditions)
        Me.GroupHeaderBand1.Guid = "fd7fdc9912994b4988eb6563d4226440"
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        'HorizontalLinePrimitive3
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.38, 0.01, 3.65, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "dce7dc8e0b9942cf868ea34d48c3a2df"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.GroupHeaderBand1.Interaction = Nothing
        'DataBand1
        Me.DataBand1 = New Stimulsoft.Report.Components.StiDataBand
        Me.DataBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.07, 7.79, 0)
        AddHandler Me.DataBand1.BeforePrint, New System.EventHandler(AddressOf Me.DataBand1_Conditions)
        Me.DataBand1.DataSourceName = "rec"
        Me.DataBand1.Guid = "4f9e933848334e9a84e2111a92a74b16"
        Me.DataBand1.Name = "DataBand1"
        Me.DataBand1.Sort = New String(-1) {}
        Me.DataBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.DataBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.DataBand1.BusinessObjectGuid = Nothing
        Me.DataBand1.DataRelationName = Nothing
        Me.DataBand1.Interaction = Nothing
        Me.DataBand1.MasterComponent = Nothing
        'GroupFooterBand1
        Me.GroupFooterBand1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.37, 7.79, 0.22)
        AddHandler Me.GroupFooterBand1.BeforePrint, New System.EventHandler(AddressOf Me.GroupFooterBand1_Conditions)
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        'Text31
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.82, 0.02, 0.74, 0.2)
        Me.Text31.Guid = "78bb933d2b054617b4cdacd717a67a76"
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, AddressOf Me.Text31__GetValue
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text32
        Me.Text32 = New Stimulsoft.Report.Components.StiText
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.28, 0.02, 0.58, 0.2)
        Me.Text32.Guid = "4874e110f6d041a98799aa6a887202f8"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, AddressOf Me.Text32__GetValue
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text34
        Me.Text34 = New Stimulsoft.Report.Components.StiText
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.56, 0.02, 0.72, 0.2)
        Me.Text34.Guid = "3a6fc9fe5e6a4f13b6db6bb5fe607a8d"
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, AddressOf Me.Text34__GetValue
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text80
        Me.Text80 = New Stimulsoft.Report.Components.StiText
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.38, 0, 0.6, 0.2)
        Me.Text80.Guid = "41b61c83455a4741a62440e5b6c3912d"
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, AddressOf Me.Text80__GetValue
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'Text35
        Me.Text35 = New Stimulsoft.Report.Components.StiText
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.01, 0.02, 0.72, 0.2)
        Me.Text35.Guid = "6ad34c7b66a54633940c81fe27ac07c0"
        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, AddressOf Me.Text35__GetValue
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        'StartPointPrimitive18
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.37, -0.01, 0, 0)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "5baff9672b01451c9c47b96577b46caf"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        'EndPointPrimitive16
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.37, 0.21, 0, 0)
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "5baff9672b01451c9c47b96577b46caf"
        Me.EndPointPrimitive16.Guid = Nothing
        Me.EndPointPrimitive16.Interaction = Nothing
        'StartPointPrimitive29
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.04, -0.01, 0, 0)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "d3d376a5328f44deb1cde5160edfd287"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        'EndPointPrimitive25
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.04, 0.21, 0, 0)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "d3d376a5328f44deb1cde5160edfd287"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        'GroupFooterBand1
        Me.GroupFooterBand1.Guid = Nothing
        Me.GroupFooterBand1.Interaction = Nothing
        'FooterBand1
        Me.FooterBand1 = New Stimulsoft.Report.Components.StiFooterBand
        Me.FooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.89, 7.79, 0.03)
        AddHandler Me.FooterBand1.BeforePrint, New System.EventHandler(AddressOf Me.FooterBand1_Conditions)
        Me.FooterBand1.Guid = "effe241fb4ac436a9dc4091834aebbb2"
        Me.FooterBand1.Name = "FooterBand1"
        Me.FooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.FooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        'HorizontalLinePrimitive4
        Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.38, 0.01, 3.65, 0.01)
        Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive4.Guid = "28d95755459240598a4e94c8b5ecd45b"
        Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
        Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive4.Interaction = Nothing
        Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.FooterBand1.Interaction = Nothing
        'StartPointPrimitive36
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0, 0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        'StartPointPrimitive16
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0, 0)
        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.StartPointPrimitive16.Interaction = Nothing
        'StartPointPrimitive17
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0, 0)
        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.StartPointPrimitive17.Interaction = Nothing
        'StartPointPrimitive20
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0, 0)
        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.StartPointPrimitive20.Interaction = Nothing
        'StartPointPrimitive21
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0, 0)
        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.StartPointPrimitive21.Interaction = Nothing
        'StartPointPrimitive22
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0, 0)
        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.StartPointPrimitive22.Interaction = Nothing
        'StartPointPrimitive23
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0, 0)
        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.StartPointPrimitive23.Interaction = Nothing
        'StartPointPrimitive24
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0, 0)
        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.StartPointPrimitive24.Interaction = Nothing
        'StartPointPrimitive25
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0, 0)
        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.StartPointPrimitive25.Interaction = Nothing
        'StartPointPrimitive26
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.58, 0, 0)
        Me.InitializeComponent3()
    End Sub
End Class
