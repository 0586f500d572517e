Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent5()
        '
        'Text155
        '
        Me.Text155.Interaction = Nothing
        Me.Text155.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text155.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text155.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text156
        '
        Me.Text156 = New Stimulsoft.Report.Components.StiText()
        Me.Text156.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.37, 1.49, 2.55, 0.18)
        Me.Text156.Guid = "d7b2b0a933e04db292e5b67afaf5f671"
        Me.Text156.Name = "Text156"
        AddHandler Me.Text156.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text156__GetValue)
        Me.Text156.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text156.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text156.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text156.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text156.Interaction = Nothing
        Me.Text156.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text156.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text156.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text173
        '
        Me.Text173 = New Stimulsoft.Report.Components.StiText()
        Me.Text173.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.99, 0.01, 0.58, 0.2)
        Me.Text173.Guid = "a4aa071699464d69a8526f94223ea423"
        Me.Text173.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text173.Name = "Text173"
        AddHandler Me.Text173.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text173__GetValue)
        Me.Text173.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text173.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text173.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text173.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text173.Interaction = Nothing
        Me.Text173.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text173.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text173.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text173.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text178
        '
        Me.Text178 = New Stimulsoft.Report.Components.StiText()
        Me.Text178.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.95, 1.49, 2.62, 0.18)
        Me.Text178.Guid = "7d7facd56d864c899d61356b87836b32"
        Me.Text178.Name = "Text178"
        AddHandler Me.Text178.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text178__GetValue)
        Me.Text178.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text178.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text178.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text178.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text178.Interaction = Nothing
        Me.Text178.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text178.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text178.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text186
        '
        Me.Text186 = New Stimulsoft.Report.Components.StiText()
        Me.Text186.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.46, 0.26, 0.3, 0.2)
        Me.Text186.Guid = "71d817bf768d4f1b95f36ac0e4851602"
        Me.Text186.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text186.Name = "Text186"
        AddHandler Me.Text186.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text186__GetValue)
        Me.Text186.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text186.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text186.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text186.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text186.Interaction = Nothing
        Me.Text186.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text186.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text186.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text186.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text132
        '
        Me.Text132 = New Stimulsoft.Report.Components.StiText()
        Me.Text132.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.26, 0.59, 0.2)
        Me.Text132.Guid = "82004fcdd1204dd981da71c4c3b41443"
        Me.Text132.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text132.Name = "Text132"
        AddHandler Me.Text132.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text132__GetValue)
        Me.Text132.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text132.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text132.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text132.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text132.Interaction = Nothing
        Me.Text132.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text132.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text132.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text132.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text96
        '
        Me.Text96 = New Stimulsoft.Report.Components.StiText()
        Me.Text96.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, -0.01, 0.59, 0.2)
        Me.Text96.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text96.Name = "Text96"
        AddHandler Me.Text96.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text96__GetValue)
        Me.Text96.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text96.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text96.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text96.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text96.Guid = Nothing
        Me.Text96.Interaction = Nothing
        Me.Text96.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text96.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text96.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text96.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text103
        '
        Me.Text103 = New Stimulsoft.Report.Components.StiText()
        Me.Text103.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, -0.01, 0.59, 0.2)
        Me.Text103.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text103.Name = "Text103"
        AddHandler Me.Text103.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text103__GetValue)
        Me.Text103.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text103.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text103.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text103.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text103.Guid = Nothing
        Me.Text103.Interaction = Nothing
        Me.Text103.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text103.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text103.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text103.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text128
        '
        Me.Text128 = New Stimulsoft.Report.Components.StiText()
        Me.Text128.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, -0.01, 0.59, 0.2)
        Me.Text128.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text128.Name = "Text128"
        AddHandler Me.Text128.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text128__GetValue)
        Me.Text128.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text128.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text128.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text128.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text128.Guid = Nothing
        Me.Text128.Interaction = Nothing
        Me.Text128.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text128.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text128.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text128.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text131
        '
        Me.Text131 = New Stimulsoft.Report.Components.StiText()
        Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.01, 0.59, 0.2)
        Me.Text131.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text131.Name = "Text131"
        AddHandler Me.Text131.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text131__GetValue)
        Me.Text131.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text131.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text131.Guid = Nothing
        Me.Text131.Interaction = Nothing
        Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text131.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text134
        '
        Me.Text134 = New Stimulsoft.Report.Components.StiText()
        Me.Text134.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.83, -0.01, 0.56, 0.2)
        Me.Text134.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text134.Name = "Text134"
        AddHandler Me.Text134.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text134__GetValue)
        Me.Text134.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text134.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text134.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text134.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text134.Guid = Nothing
        Me.Text134.Interaction = Nothing
        Me.Text134.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text134.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text134.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text134.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text137
        '
        Me.Text137 = New Stimulsoft.Report.Components.StiText()
        Me.Text137.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, -0.01, 0.6, 0.2)
        Me.Text137.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text137.Name = "Text137"
        AddHandler Me.Text137.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text137__GetValue)
        Me.Text137.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text137.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text137.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text137.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text137.Guid = Nothing
        Me.Text137.Interaction = Nothing
        Me.Text137.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text137.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text137.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text137.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text142
        '
        Me.Text142 = New Stimulsoft.Report.Components.StiText()
        Me.Text142.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, -0.01, 0.59, 0.2)
        Me.Text142.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text142.Name = "Text142"
        AddHandler Me.Text142.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text142__GetValue)
        Me.Text142.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text142.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text142.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text142.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text142.Guid = Nothing
        Me.Text142.Interaction = Nothing
        Me.Text142.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text142.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text142.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text142.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text145
        '
        Me.Text145 = New Stimulsoft.Report.Components.StiText()
        Me.Text145.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.01, 0.59, 0.2)
        Me.Text145.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text145.Name = "Text145"
        AddHandler Me.Text145.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text145__GetValue)
        Me.Text145.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text145.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text145.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text145.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text145.Guid = Nothing
        Me.Text145.Interaction = Nothing
        Me.Text145.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text145.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text145.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text145.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text148
        '
        Me.Text148 = New Stimulsoft.Report.Components.StiText()
        Me.Text148.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.88, -0.01, 0.59, 0.2)
        Me.Text148.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text148.Name = "Text148"
        AddHandler Me.Text148.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text148__GetValue)
        Me.Text148.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text148.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text148.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text148.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text148.Guid = Nothing
        Me.Text148.Interaction = Nothing
        Me.Text148.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text148.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text148.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text148.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text160
        '
        Me.Text160 = New Stimulsoft.Report.Components.StiText()
        Me.Text160.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.21, 0.24, 0.39, 0.2)
        Me.Text160.Guid = "4dffb9f9ef964555a9470bef51dd879e"
        Me.Text160.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text160.Name = "Text160"
        AddHandler Me.Text160.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text160__GetValue)
        Me.Text160.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text160.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text160.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text160.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text160.Interaction = Nothing
        Me.Text160.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text160.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text160.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text160.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text168
        '
        Me.Text168 = New Stimulsoft.Report.Components.StiText()
        Me.Text168.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.71, 0.24, 0.49, 0.2)
        Me.Text168.Guid = "35727b7a760e4d129cd87279fa7f2668"
        Me.Text168.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text168.Name = "Text168"
        AddHandler Me.Text168.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text168__GetValue)
        Me.Text168.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text168.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text168.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text168.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text168.Interaction = Nothing
        Me.Text168.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text168.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text168.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text168.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.01, 9.99, 0.01)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Guid = Nothing
        Me.HorizontalLine3.Interaction = Nothing
        Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'Rectangle1
        '
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 1.24, 10, 0.61)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 1.24, 0.01, 0.6)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 1.24, 0.01, 0.6)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 1.24, 0.01, 0.6)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine5
        '
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 1.24, 0.01, 0.6)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.48, 1.24, 0.01, 0.6)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine7
        '
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 1.24, 0.01, 0.6)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "9a92b1d7e3524920b13d045a89d81554"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine8
        '
        Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 1.24, 0.01, 0.6)
        Me.VerticalLine8.Color = System.Drawing.Color.Black
        Me.VerticalLine8.Guid = "708bf752afae4a90bf4b88bceeb4bd38"
        Me.VerticalLine8.Name = "VerticalLine8"
        Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8.Interaction = Nothing
        Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine9
        '
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 1.24, 0.01, 0.6)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine10
        '
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 1.24, 0.01, 0.6)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "efb66216d9894f71955e110cc745858f"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine11
        '
        Me.VerticalLine11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 1.24, 0.01, 0.6)
        Me.VerticalLine11.Color = System.Drawing.Color.Black
        Me.VerticalLine11.Guid = "cfe3ee0162654a2ca33c9e73ce120515"
        Me.VerticalLine11.Name = "VerticalLine11"
        Me.VerticalLine11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine11.Interaction = Nothing
        Me.VerticalLine11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine12
        '
        Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7, 1.24, 0.01, 0.6)
        Me.VerticalLine12.Color = System.Drawing.Color.Black
        Me.VerticalLine12.Guid = "6471d62223b94cf484013120177fa97b"
        Me.VerticalLine12.Name = "VerticalLine12"
        Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12.Interaction = Nothing
        Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine13
        '
        Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.8, 1.24, 0.01, 0.6)
        Me.VerticalLine13.Color = System.Drawing.Color.Black
        Me.VerticalLine13.Guid = "faed9164b1f04e71b55f28258f03fad3"
        Me.VerticalLine13.Name = "VerticalLine13"
        Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13.Interaction = Nothing
        Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine14
        '
        Me.VerticalLine14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.55, 1.25, 0.01, 0.6)
        Me.VerticalLine14.Color = System.Drawing.Color.Black
        Me.VerticalLine14.Guid = "7f53401a11c0478b970a166e7f911dea"
        Me.VerticalLine14.Name = "VerticalLine14"
        Me.VerticalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine14.Interaction = Nothing
        Me.VerticalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 2.85, 0.01, 0.54)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "ae5a512c91eb4f01898874026828d416"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 2.85, 0.01, 0.55)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "ce94ae17fdec401c8e9ed1d5c358a1ea"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 2.85, 0.01, 0.55)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "d0e22a59000d4453b5ea6f811ef9f9e6"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine18
        '
        Me.VerticalLine18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 2.85, 0.01, 0.55)
        Me.VerticalLine18.Color = System.Drawing.Color.Black
        Me.VerticalLine18.Guid = "4fc0c236a8234d00982d43029051eb4d"
        Me.VerticalLine18.Name = "VerticalLine18"
        Me.VerticalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine18.Interaction = Nothing
        Me.VerticalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine19
        '
        Me.VerticalLine19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.48, 2.85, 0.01, 0.55)
        Me.VerticalLine19.Color = System.Drawing.Color.Black
        Me.VerticalLine19.Guid = "608026e4728c456d8ebbd5c29c6a4e11"
        Me.VerticalLine19.Name = "VerticalLine19"
        Me.VerticalLine19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine19.Interaction = Nothing
        Me.VerticalLine19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine20
        '
        Me.VerticalLine20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 2.85, 0.01, 0.55)
        Me.VerticalLine20.Color = System.Drawing.Color.Black
        Me.VerticalLine20.Guid = "b3c921a5b1a64e71a43fd8084af6da15"
        Me.VerticalLine20.Name = "VerticalLine20"
        Me.VerticalLine20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine20.Interaction = Nothing
        Me.VerticalLine20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 2.85, 0.01, 0.55)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "b7b9f551c71e4830a61d00c9b967a695"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine22
        '
        Me.VerticalLine22 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 2.85, 0.01, 0.55)
        Me.VerticalLine22.Color = System.Drawing.Color.Black
        Me.VerticalLine22.Guid = "f7e775621bfd48ee83ef750148f0da33"
        Me.VerticalLine22.Name = "VerticalLine22"
        Me.VerticalLine22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine22.Interaction = Nothing
        Me.VerticalLine22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine23
        '
        Me.VerticalLine23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7, 2.85, 0.01, 0.55)
        Me.VerticalLine23.Color = System.Drawing.Color.Black
        Me.VerticalLine23.Guid = "5ffb9a71bf81467999c12379950eb565"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine24
        '
        Me.VerticalLine24 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 2.85, 0.01, 0.55)
        Me.VerticalLine24.Color = System.Drawing.Color.Black
        Me.VerticalLine24.Guid = "0f702029a21a446794fda69afb6d1699"
        Me.VerticalLine24.Name = "VerticalLine24"
        Me.VerticalLine24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine24.Interaction = Nothing
        Me.VerticalLine24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine25
        '
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 2.85, 0.01, 0.55)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "5e412eaf8d7d489b96b887eee87fd9bb"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine26
        '
        Me.VerticalLine26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.8, 2.85, 0.01, 0.55)
        Me.VerticalLine26.Color = System.Drawing.Color.Black
        Me.VerticalLine26.Guid = "22012109e79d4f57835dc4f670fd75f4"
        Me.VerticalLine26.Name = "VerticalLine26"
        Me.VerticalLine26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine26.Interaction = Nothing
        Me.VerticalLine26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine27
        '
        Me.VerticalLine27 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.55, 2.85, 0.01, 0.54)
        Me.VerticalLine27.Color = System.Drawing.Color.Black
        Me.VerticalLine27.Guid = "6d846616b8c04372816b414cc7c03cd8"
        Me.VerticalLine27.Name = "VerticalLine27"
        Me.VerticalLine27.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine27.Interaction = Nothing
        Me.VerticalLine27.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine28
        '
        Me.VerticalLine28 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.3, 2.85, 0.01, 0.55)
        Me.VerticalLine28.Color = System.Drawing.Color.Black
        Me.VerticalLine28.Guid = "852d7a942e384f99a6a9282b9e7580d5"
        Me.VerticalLine28.Name = "VerticalLine28"
        Me.VerticalLine28.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine28.Interaction = Nothing
        Me.VerticalLine28.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine29
        '
        Me.VerticalLine29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 2.85, 0.01, 0.54)
        Me.VerticalLine29.Color = System.Drawing.Color.Black
        Me.VerticalLine29.Guid = "379efc97ab564c7c8771cae88c106675"
        Me.VerticalLine29.Name = "VerticalLine29"
        Me.VerticalLine29.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine29.Interaction = Nothing
        Me.VerticalLine29.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine30
        '
        Me.VerticalLine30 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 1.25, 0.01, 0.57)
        Me.VerticalLine30.Color = System.Drawing.Color.Black
        Me.VerticalLine30.Guid = "f83a406c125845a09f51f1f5c2b67e3b"
        Me.VerticalLine30.Name = "VerticalLine30"
        Me.VerticalLine30.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine30.Interaction = Nothing
        Me.VerticalLine30.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.01, 0.39, 0.11, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 72.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Lista_stat_PrinterSettings
        '
        Me.Lista_stat_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Lista_stat_PrinterSettings
        '
        'Me
        '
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
        Me.Text179.Page = Me.Page1
        Me.Text179.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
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
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.PageHeader1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.PageHeader1
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.PageHeader1
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.PageHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.PageHeader1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.PageHeader1
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.PageHeader1
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.PageHeader1
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.PageHeader1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.PageHeader1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.PageHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.PageHeader1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.PageHeader1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.PageHeader1
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.PageHeader1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.PageHeader1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.PageHeader1
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.PageHeader1
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.PageHeader1
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.PageHeader1
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.PageHeader1
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.PageHeader1
        Me.Text73.Page = Me.Page1
        Me.Text73.Parent = Me.PageHeader1
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.PageHeader1
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.PageHeader1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.PageHeader1
        Me.Text159.Page = Me.Page1
        Me.Text159.Parent = Me.PageHeader1
        Me.Text166.Page = Me.Page1
        Me.Text166.Parent = Me.PageHeader1
        Me.Text170.Page = Me.Page1
        Me.Text170.Parent = Me.PageHeader1
        Me.Text181.Page = Me.Page1
        Me.Text181.Parent = Me.PageHeader1
        Me.Text184.Page = Me.Page1
        Me.Text184.Parent = Me.PageHeader1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.PageHeader1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.PageHeader1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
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
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeader1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.PageHeader1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.PageHeader1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.PageHeader1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.PageHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeader1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.PageHeader1
        Me.StartPointPrimitive31.Page = Me.Page1
        Me.StartPointPrimitive31.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.EndPointPrimitive31.Page = Me.Page1
        Me.EndPointPrimitive31.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.PageHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeader1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.Page1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Page1
        Me.Text167.Page = Me.Page1
        Me.Text167.Parent = Me.Page1
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupHeader1
        Me.Text88.Page = Me.Page1
        Me.Text88.Parent = Me.GroupHeader1
        Me.Text90.Page = Me.Page1
        Me.Text90.Parent = Me.GroupHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Data1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.Data1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Data1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.Data1
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.Data1
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.Data1
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.Data1
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.Data1
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.Data1
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.Data1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Data1
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Data1
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Data1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.Data1
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.Data1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.Data1
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.Data1
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.Data1
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.Data1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.Data1
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.Data1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.Data1
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.Data1
        Me.Text83.Page = Me.Page1
        Me.Text83.Parent = Me.Data1
        Me.Text84.Page = Me.Page1
        Me.Text84.Parent = Me.Data1
        Me.Text85.Page = Me.Page1
        Me.Text85.Parent = Me.Data1
        Me.Text86.Page = Me.Page1
        Me.Text86.Parent = Me.Data1
        Me.Text87.Page = Me.Page1
        Me.Text87.Parent = Me.Data1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Data1
        Me.Text151.Page = Me.Page1
        Me.Text151.Parent = Me.Data1
        Me.Text158.Page = Me.Page1
        Me.Text158.Parent = Me.Data1
        Me.Text161.Page = Me.Page1
        Me.Text161.Parent = Me.Data1
        Me.Text162.Page = Me.Page1
        Me.Text162.Parent = Me.Data1
        Me.Text163.Page = Me.Page1
        Me.Text163.Parent = Me.Data1
        Me.Text164.Page = Me.Page1
        Me.Text164.Parent = Me.Data1
        Me.Text165.Page = Me.Page1
        Me.Text165.Parent = Me.Data1
        Me.Text169.Page = Me.Page1
        Me.Text169.Parent = Me.Data1
        Me.Text174.Page = Me.Page1
        Me.Text174.Parent = Me.Data1
        Me.Text175.Page = Me.Page1
        Me.Text175.Parent = Me.Data1
        Me.Text176.Page = Me.Page1
        Me.Text176.Parent = Me.Data1
        Me.Text177.Page = Me.Page1
        Me.Text177.Parent = Me.Data1
        Me.Text180.Page = Me.Page1
        Me.Text180.Parent = Me.Data1
        Me.Text183.Page = Me.Page1
        Me.Text183.Parent = Me.Data1
        Me.Text187.Page = Me.Page1
        Me.Text187.Parent = Me.Data1
        Me.Text188.Page = Me.Page1
        Me.Text188.Parent = Me.Data1
        Me.Text189.Page = Me.Page1
        Me.Text189.Parent = Me.Data1
        Me.Text190.Page = Me.Page1
        Me.Text190.Parent = Me.Data1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Data1
        Me.Text171.Page = Me.Page1
        Me.Text171.Parent = Me.Data1
        Me.Text182.Page = Me.Page1
        Me.Text182.Parent = Me.Data1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.Data1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.Data1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.Data1
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Data1
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.Data1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.Data1
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.Data1
        Me.StartPointPrimitive19.Page = Me.Page1

        Me.InitializeComponent6()

    End Sub

End Class
