Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'Text27
        '
        Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text27.Name = "Text27"
        AddHandler Text27.GetValue, AddressOf Text27__GetValue
        Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text27.Font = New System.Drawing.Font("Arial", 8.0!)
        Text27.Guid = Nothing
        Text27.Interaction = Nothing
        Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, True, False, " ")
        Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Text31 = New Stimulsoft.Report.Components.StiText()
        Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.85, 0, 0.6, 0.2)
        AddHandler Text31.BeforePrint, AddressOf Text31_Conditions
        Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text31.Name = "Text31"
        AddHandler Text31.GetValue, AddressOf Text31__GetValue
        Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text31.Guid = Nothing
        Text31.Interaction = Nothing
        Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, "", 3, True, False, " ")
        Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text39
        '
        Text39 = New Stimulsoft.Report.Components.StiText()
        Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.49, 0, 0.7, 0.2)
        Text39.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text39.Name = "Text39"
        AddHandler Text39.GetValue, AddressOf Text39__GetValue
        Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text39.Font = New System.Drawing.Font("Arial", 8.0!)
        Text39.Guid = Nothing
        Text39.Interaction = Nothing
        Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text39.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 4, "", 3, True, False, " ")
        Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Text40 = New Stimulsoft.Report.Components.StiText()
        Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0, 0.65, 0.2)
        Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text40.Name = "Text40"
        AddHandler Text40.GetValue, AddressOf Text40__GetValue
        Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text40.Font = New System.Drawing.Font("Arial", 8.0!)
        Text40.Guid = Nothing
        Text40.Interaction = Nothing
        Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text40.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Text41 = New Stimulsoft.Report.Components.StiText()
        Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.92, 0, 0.65, 0.2)
        Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text41.Name = "Text41"
        AddHandler Text41.GetValue, AddressOf Text41__GetValue
        Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text41.Font = New System.Drawing.Font("Arial", 8.0!)
        Text41.Guid = Nothing
        Text41.Interaction = Nothing
        Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text41.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 4, "", 3, True, False, " ")
        Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Text42 = New Stimulsoft.Report.Components.StiText()
        Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.65, 0, 0.7, 0.2)
        Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text42.Name = "Text42"
        AddHandler Text42.GetValue, AddressOf Text42__GetValue
        Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text42.Font = New System.Drawing.Font("Arial", 8.0!)
        Text42.Guid = Nothing
        Text42.Interaction = Nothing
        Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text42.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text64
        '
        Text64 = New Stimulsoft.Report.Components.StiText()
        Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0, 0.7, 0.2)
        Text64.Guid = "f4e1b205deb0429e9b71da58de243cb7"
        Text64.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text64.Name = "Text64"
        AddHandler Text64.GetValue, AddressOf Text64__GetValue
        Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text64.Font = New System.Drawing.Font("Arial", 8.0!)
        Text64.Interaction = Nothing
        Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text64.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Data1
        '
        Data1.DataRelationName = Nothing
        Data1.Guid = Nothing
        Data1.Interaction = Nothing
        Data1.MasterComponent = Nothing
        '
        'GroupFooter1
        '
        GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.4, 11.29, 0.3)
        GroupFooter1.Name = "GroupFooter1"
        GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.White)
        '
        'Text12
        '
        Text12 = New Stimulsoft.Report.Components.StiText()
        Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0, 1, 0.2)
        Text12.Name = "Text12"
        AddHandler Text12.GetValue, AddressOf Text12__GetValue
        Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Text12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Text12.Guid = Nothing
        Text12.Interaction = Nothing
        Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Text13 = New Stimulsoft.Report.Components.StiText()
        Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.39, 0, 8.95, 0.2)
        Text13.Name = "Text13"
        AddHandler Text13.GetValue, AddressOf Text13__GetValue
        Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Text13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Text13.Guid = Nothing
        Text13.Interaction = Nothing
        Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Text48 = New Stimulsoft.Report.Components.StiText()
        Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.08, 0, 0.77, 0.2)
        Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text48.Name = "Text48"
        AddHandler Text48.GetValue, AddressOf Text48__GetValue
        Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text48.Guid = Nothing
        Text48.Interaction = Nothing
        Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Text49 = New Stimulsoft.Report.Components.StiText()
        Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.65, 0, 0.7, 0.2)
        Text49.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text49.Name = "Text49"
        AddHandler Text49.GetValue, AddressOf Text49__GetValue
        Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text49.Guid = Nothing
        Text49.Interaction = Nothing
        Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text49.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Text65 = New Stimulsoft.Report.Components.StiText()
        Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.67, 0, 0.7, 0.2)
        Text65.Guid = "cc9a54b8eaf040ceb79d26692ccf45ad"
        Text65.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text65.Name = "Text65"
        AddHandler Text65.GetValue, AddressOf Text65__GetValue
        Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text65.Interaction = Nothing
        Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text65.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Text43 = New Stimulsoft.Report.Components.StiText()
        Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.34, 0, 0.66, 0.2)
        AddHandler Text43.BeforePrint, AddressOf Text43_Conditions
        Text43.Guid = "14f6e124aec24f9a97a2bb8744b08c5b"
        Text43.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text43.Name = "Text43"
        AddHandler Text43.GetValue, AddressOf Text43__GetValue
        Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text43.Interaction = Nothing
        Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text68
        '
        Text68 = New Stimulsoft.Report.Components.StiText()
        Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.99, 0, 0.66, 0.2)
        AddHandler Text68.BeforePrint, AddressOf Text68_Conditions
        Text68.Guid = "389dbd9f7503490aa85146935be8e38c"
        Text68.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text68.Name = "Text68"
        AddHandler Text68.GetValue, AddressOf Text68__GetValue
        Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text68.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text68.Interaction = Nothing
        Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text68.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text71
        '
        Text71 = New Stimulsoft.Report.Components.StiText()
        Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.68, 0, 0.77, 0.2)
        AddHandler Text71.BeforePrint, AddressOf Text71_Conditions
        Text71.Guid = "1cb3498e33054b53bc7bab92593a19b6"
        Text71.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text71.Name = "Text71"
        AddHandler Text71.GetValue, AddressOf Text71__GetValue
        Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text71.Interaction = Nothing
        Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text71.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text75
        '
        Text75 = New Stimulsoft.Report.Components.StiText()
        Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88, 0, 0.78, 0.2)
        AddHandler Text75.BeforePrint, AddressOf Text75_Conditions
        Text75.Guid = "76e57aad1b4c4fe9aae5486e015b10a5"
        Text75.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text75.Name = "Text75"
        AddHandler Text75.GetValue, AddressOf Text75__GetValue
        Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text75.Interaction = Nothing
        Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        GroupFooter1.Guid = Nothing
        GroupFooter1.Interaction = Nothing
        '
        'GroupFooter2
        '
        GroupFooter2 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        GroupFooter2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4, 11.29, 0.3)
        GroupFooter2.Name = "GroupFooter2"
        GroupFooter2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        GroupFooter2.Brush = New Stimulsoft.Base.Drawing.StiEmptyBrush()
        '
        'Text16
        '
        Text16 = New Stimulsoft.Report.Components.StiText()
        Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.41, 0, 1.12, 0.2)
        Text16.Name = "Text16"
        AddHandler Text16.GetValue, AddressOf Text16__GetValue
        Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Text16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Text16.Guid = Nothing
        Text16.Interaction = Nothing
        Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Text17 = New Stimulsoft.Report.Components.StiText()
        Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.05, 0, 8.29, 0.2)
        Text17.Name = "Text17"
        AddHandler Text17.GetValue, AddressOf Text17__GetValue
        Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Text17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Text17.Guid = Nothing
        Text17.Interaction = Nothing
        Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Text50 = New Stimulsoft.Report.Components.StiText()
        Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.05, 0, 0.78, 0.2)
        Text50.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text50.Name = "Text50"
        AddHandler Text50.GetValue, AddressOf Text50__GetValue
        Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text50.Guid = Nothing
        Text50.Interaction = Nothing
        Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text50.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text51
        '
        Text51 = New Stimulsoft.Report.Components.StiText()
        Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.65, 0, 0.7, 0.2)
        Text51.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text51.Name = "Text51"
        AddHandler Text51.GetValue, AddressOf Text51__GetValue
        Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text51.Guid = Nothing
        Text51.Interaction = Nothing
        Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text51.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text59
        '
        Text59 = New Stimulsoft.Report.Components.StiText()
        Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.52, 0, 0.54, 0.2)
        Text59.Guid = "fc8a151afe944e1a88c48bf4291a4069"
        Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Left
        Text59.Name = "Text59"
        AddHandler Text59.GetValue, AddressOf Text59__GetValue
        Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Text59.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Text59.Interaction = Nothing
        Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text66
        '
        Text66 = New Stimulsoft.Report.Components.StiText()
        Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.66, 0, 0.7, 0.2)
        Text66.Guid = "ab2376dfa0fd49ce8f659ccd8f756d27"
        Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text66.Name = "Text66"
        AddHandler Text66.GetValue, AddressOf Text66__GetValue
        Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text66.Interaction = Nothing
        Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text66.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text60
        '
        Text60 = New Stimulsoft.Report.Components.StiText()
        Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.31, 0, 0.69, 0.2)
        AddHandler Text60.BeforePrint, AddressOf Text60_Conditions
        Text60.Guid = "9aa2d436914b4699959feef6e4fd1709"
        Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text60.Name = "Text60"
        AddHandler Text60.GetValue, AddressOf Text60__GetValue
        Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text60.Interaction = Nothing
        Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text69
        '
        Text69 = New Stimulsoft.Report.Components.StiText()
        Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.98, 0, 0.67, 0.2)
        AddHandler Text69.BeforePrint, AddressOf Text69_Conditions
        Text69.Guid = "c908a1772ad149808ac722e2fe44b275"
        Text69.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text69.Name = "Text69"
        AddHandler Text69.GetValue, AddressOf Text69__GetValue
        Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text69.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text69.Interaction = Nothing
        Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text69.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text72
        '
        Text72 = New Stimulsoft.Report.Components.StiText()
        Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.68, 0, 0.77, 0.2)
        AddHandler Text72.BeforePrint, AddressOf Text72_Conditions
        Text72.Guid = "9e69363e58684e589e91184af406e0e0"
        Text72.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text72.Name = "Text72"
        AddHandler Text72.GetValue, AddressOf Text72__GetValue
        Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text72.Interaction = Nothing
        Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text72.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text76
        '
        Text76 = New Stimulsoft.Report.Components.StiText()
        Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.86, 0, 0.79, 0.2)
        AddHandler Text76.BeforePrint, AddressOf Text76_Conditions
        Text76.Guid = "ac01d58a46974ec1bf9edaf9149e5694"
        Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text76.Name = "Text76"
        AddHandler Text76.GetValue, AddressOf Text76__GetValue
        Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text76.Interaction = Nothing
        Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        GroupFooter2.Guid = Nothing
        GroupFooter2.Interaction = Nothing
        '
        'ReportSummary1
        '
        ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4.6, 11.29, 1.2)
        ReportSummary1.Name = "ReportSummary1"
        ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text56
        '
        Text56 = New Stimulsoft.Report.Components.StiText()
        Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.75, 0.85, 1.2, 0.25)
        Text56.Name = "Text56"
        AddHandler Text56.GetValue, AddressOf Text56__GetValue
        Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text56.Font = New System.Drawing.Font("Arial", 9.0!)
        Text56.Guid = Nothing
        Text56.Interaction = Nothing
        Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Text52 = New Stimulsoft.Report.Components.StiText()
        Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.72, 0, 1.1, 0.2)
        Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text52.Name = "Text52"
        AddHandler Text52.GetValue, AddressOf Text52__GetValue
        Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Text52.Guid = Nothing
        Text52.Interaction = Nothing
        Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Text53 = New Stimulsoft.Report.Components.StiText()
        Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.25, 0, 1.1, 0.2)
        Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text53.Name = "Text53"
        AddHandler Text53.GetValue, AddressOf Text53__GetValue
        Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Text53.Guid = Nothing
        Text53.Interaction = Nothing
        Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Text54 = New Stimulsoft.Report.Components.StiText()
        Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.45, 0, 1.85, 0.2)
        Text54.Name = "Text54"
        AddHandler Text54.GetValue, AddressOf Text54__GetValue
        Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Text54.Guid = Nothing
        Text54.Interaction = Nothing
        Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Text55 = New Stimulsoft.Report.Components.StiText()
        Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.85, 0.8, 0.25)
        Text55.Name = "Text55"
        AddHandler Text55.GetValue, AddressOf Text55__GetValue
        Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text55.Font = New System.Drawing.Font("Arial", 9.0!)
        Text55.Guid = Nothing
        Text55.Interaction = Nothing
        Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text57
        '
        Text57 = New Stimulsoft.Report.Components.StiText()
        Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.85, 0.55, 0.25)
        Text57.Name = "Text57"
        AddHandler Text57.GetValue, AddressOf Text57__GetValue
        Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text57.Font = New System.Drawing.Font("Arial", 9.0!)
        Text57.Guid = Nothing
        Text57.Interaction = Nothing
        Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text67
        '
        Text67 = New Stimulsoft.Report.Components.StiText()
        Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.63, 0, 0.7, 0.2)
        Text67.Guid = "bc04db74ec244c57ac1f83087659f001"
        Text67.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text67.Name = "Text67"
        AddHandler Text67.GetValue, AddressOf Text67__GetValue
        Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Text67.Interaction = Nothing
        Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text63
        '
        Text63 = New Stimulsoft.Report.Components.StiText()
        Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.29, 0, 0.73, 0.2)
        AddHandler Text63.BeforePrint, AddressOf Text63_Conditions
        Text63.Guid = "9a505caefc4b422a8e9a72154693e06c"
        Text63.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text63.Name = "Text63"
        AddHandler Text63.GetValue, AddressOf Text63__GetValue
        Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text63.Interaction = Nothing
        Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text63.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text70
        '
        Text70 = New Stimulsoft.Report.Components.StiText()
        Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.99, 0, 0.68, 0.2)
        AddHandler Text70.BeforePrint, AddressOf Text70_Conditions
        Text70.Guid = "cb87aad89a6c49e690cc5c40f0055ed0"
        Text70.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text70.Name = "Text70"
        AddHandler Text70.GetValue, AddressOf Text70__GetValue
        Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text70.Interaction = Nothing
        Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text70.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text73
        '
        Text73 = New Stimulsoft.Report.Components.StiText()
        Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.68, 0, 0.79, 0.2)
        AddHandler Text73.BeforePrint, AddressOf Text73_Conditions
        Text73.Guid = "7a22081e7d1c423b8fd86d5c24c41b68"
        Text73.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text73.Name = "Text73"
        AddHandler Text73.GetValue, AddressOf Text73__GetValue
        Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text73.Interaction = Nothing
        Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text73.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text74
        '
        Text74 = New Stimulsoft.Report.Components.StiText()
        Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.74, 0, 0.88, 0.2)
        AddHandler Text74.BeforePrint, AddressOf Text74_Conditions
        Text74.Guid = "bd3a14e41ad74f62a65a8a5f80992505"
        Text74.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Text74.Name = "Text74"
        AddHandler Text74.GetValue, AddressOf Text74__GetValue
        Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Text74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Text74.Interaction = Nothing
        Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text74.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine1
        '
        HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 1, 1.35, 0.01)
        HorizontalLine1.Color = System.Drawing.Color.Black
        HorizontalLine1.Name = "HorizontalLine1"
        HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        HorizontalLine1.Guid = Nothing
        HorizontalLine1.Interaction = Nothing
        HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine2
        '
        HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.4, 1, 1.55, 0.01)
        HorizontalLine2.Color = System.Drawing.Color.Black
        HorizontalLine2.Name = "HorizontalLine2"
        HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        HorizontalLine2.Guid = Nothing
        HorizontalLine2.Interaction = Nothing
        HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine3
        '
        HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.85, 1, 1.55, 0.01)
        HorizontalLine3.Color = System.Drawing.Color.Black
        HorizontalLine3.Name = "HorizontalLine3"
        HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        HorizontalLine3.Guid = Nothing
        HorizontalLine3.Interaction = Nothing
        HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        ReportSummary1.Guid = Nothing
        ReportSummary1.Interaction = Nothing
        '
        'Rectangle1
        '
        Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.34, 0.95, 10.01, 0.41)
        Rectangle1.Color = System.Drawing.Color.Black
        Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Rectangle1.Name = "Rectangle1"
        Rectangle1.Interaction = Nothing
        '
        'VerticalLine1
        '
        VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.95, 0.01, 0.4)
        VerticalLine1.Color = System.Drawing.Color.Black
        VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        VerticalLine1.Name = "VerticalLine1"
        VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine1.Interaction = Nothing
        VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 0.95, 0.01, 0.4)
        VerticalLine2.Color = System.Drawing.Color.Black
        VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        VerticalLine2.Name = "VerticalLine2"
        VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine2.Interaction = Nothing
        VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.95, 0.01, 0.4)
        VerticalLine3.Color = System.Drawing.Color.Black
        VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
        VerticalLine3.Name = "VerticalLine3"
        VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine3.Interaction = Nothing
        VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, 0.95, 0.01, 0.4)
        VerticalLine4.Color = System.Drawing.Color.Black
        VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        VerticalLine4.Name = "VerticalLine4"
        VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine4.Interaction = Nothing
        VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine5
        '
        VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.4, 0.95, 0.01, 0.4)
        VerticalLine5.Color = System.Drawing.Color.Black
        VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        VerticalLine5.Name = "VerticalLine5"
        VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine5.Interaction = Nothing
        VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, 0.95, 0.01, 0.4)
        VerticalLine6.Color = System.Drawing.Color.Black
        VerticalLine6.Guid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        VerticalLine6.Name = "VerticalLine6"
        VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine6.Interaction = Nothing
        VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine7
        '
        VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 0.95, 0.01, 0.4)
        VerticalLine7.Color = System.Drawing.Color.Black
        VerticalLine7.Guid = "9a92b1d7e3524920b13d045a89d81554"
        VerticalLine7.Name = "VerticalLine7"
        VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine7.Interaction = Nothing
        VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine8
        '
        VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.95, 0.01, 0.4)
        VerticalLine8.Color = System.Drawing.Color.Black
        VerticalLine8.Guid = "708bf752afae4a90bf4b88bceeb4bd38"
        VerticalLine8.Name = "VerticalLine8"
        VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine8.Interaction = Nothing
        VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine9
        '
        VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.95, 0.01, 0.4)
        VerticalLine9.Color = System.Drawing.Color.Black
        VerticalLine9.Guid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        VerticalLine9.Name = "VerticalLine9"
        VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine9.Interaction = Nothing
        VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine10
        '
        VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.85, 0.95, 0.01, 0.4)
        VerticalLine10.Color = System.Drawing.Color.Black
        VerticalLine10.Guid = "efb66216d9894f71955e110cc745858f"
        VerticalLine10.Name = "VerticalLine10"
        VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine10.Interaction = Nothing
        VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine11
        '
        VerticalLine11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.6, 0.95, 0.01, 0.4)
        VerticalLine11.Color = System.Drawing.Color.Black
        VerticalLine11.Guid = "cfe3ee0162654a2ca33c9e73ce120515"
        VerticalLine11.Name = "VerticalLine11"
        VerticalLine11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLine11.Interaction = Nothing
        VerticalLine11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0.95, 0.01, 0.4)
        VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        VerticalLinePrimitive2.Guid = "d26974e12ede4239bf00cadf23c0cc9b"
        VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        VerticalLinePrimitive2.Interaction = Nothing
        VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Page1.ExcelSheetValue = Nothing
        Page1.Interaction = Nothing
        Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.01, 0.39, 0.09, 0.39)
        '
        'Page1_Watermark
        '
        Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Page1_Watermark.ShowBehind = True
        Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Page1_Watermark.Image = Nothing
        Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Lista_stoc_PrinterSettings
        '
        Lista_stoc_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        '
        'PrinterSettings
        '
        PrinterSettings = Lista_stoc_PrinterSettings
        '
        'Page1
        '
        Page1.Report = Me
        Page1.Watermark = Page1_Watermark
        ReportTitle1.Page = Page1
        ReportTitle1.Parent = Page1
        Text7.Page = Page1
        Text7.Parent = ReportTitle1
        Text46.Page = Page1
        Text46.Parent = ReportTitle1
        Text47.Page = Page1
        Text47.Parent = ReportTitle1
        PageFooter1.Page = Page1
        PageFooter1.Parent = Page1
        Text44.Page = Page1
        Text44.Parent = PageFooter1
        Text45.Page = Page1
        Text45.Parent = PageFooter1
        PageHeader1.Page = Page1
        PageHeader1.Parent = Page1
        Text3.Page = Page1
        Text3.Parent = PageHeader1
        Text4.Page = Page1
        Text4.Parent = PageHeader1
        Text5.Page = Page1
        Text5.Parent = PageHeader1
        Text18.Page = Page1
        Text18.Parent = PageHeader1
        Text20.Page = Page1
        Text20.Parent = PageHeader1
        Text21.Page = Page1
        Text21.Parent = PageHeader1
        Text22.Page = Page1
        Text22.Parent = PageHeader1
        Text23.Page = Page1
        Text23.Parent = PageHeader1
        Text25.Page = Page1
        Text25.Parent = PageHeader1
        Text26.Page = Page1
        Text26.Parent = PageHeader1
        Text28.Page = Page1
        Text28.Parent = PageHeader1
        Text29.Page = Page1
        Text29.Parent = PageHeader1
        Text30.Page = Page1
        Text30.Parent = PageHeader1
        Text32.Page = Page1
        Text32.Parent = PageHeader1
        Text33.Page = Page1
        Text33.Parent = PageHeader1
        Text34.Page = Page1
        Text34.Parent = PageHeader1
        Text35.Page = Page1
        Text35.Parent = PageHeader1
        Text36.Page = Page1
        Text36.Parent = PageHeader1
        Text37.Page = Page1
        Text37.Parent = PageHeader1
        Text38.Page = Page1
        Text38.Parent = PageHeader1
        Text61.Page = Page1
        Text61.Parent = PageHeader1
        Text62.Page = Page1
        Text62.Parent = PageHeader1
        '
        'Lista_stoc
        '
        InitializeComponent3()

    End Sub

End Class
