Partial Class Jurnal_cumparari
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent4()
        '
        'Text52
        '
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text85
        '
        Me.Text85 = New Stimulsoft.Report.Components.StiText()
        Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.64, 0.14, 0.65, 0.15)
        Me.Text85.Guid = "437321301b7c44e996b8c3e586cf9298"
        Me.Text85.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text85.Name = "Text85"
        AddHandler Me.Text85.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text85__GetValue)
        Me.Text85.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text85.Interaction = Nothing
        Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text85.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text87
        '
        Me.Text87 = New Stimulsoft.Report.Components.StiText()
        Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.26, 0.14, 0.79, 0.15)
        Me.Text87.Guid = "7ac33278d8dc4920a661eafc184a7eca"
        Me.Text87.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text87.Name = "Text87"
        AddHandler Me.Text87.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text87__GetValue)
        Me.Text87.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text87.Interaction = Nothing
        Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text87.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text118
        '
        Me.Text118 = New Stimulsoft.Report.Components.StiText()
        Me.Text118.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.57, 0.14, 0.66, 0.15)
        Me.Text118.Guid = "c344400f38334088b47b77c286a8b421"
        Me.Text118.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text118.Name = "Text118"
        AddHandler Me.Text118.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text118__GetValue)
        Me.Text118.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text118.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text118.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text118.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text118.Interaction = Nothing
        Me.Text118.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text118.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text118.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text118.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text122
        '
        Me.Text122 = New Stimulsoft.Report.Components.StiText()
        Me.Text122.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.25, 0.14, 0.59, 0.15)
        Me.Text122.Guid = "8aa507f232af4f6580dbfedea04602e9"
        Me.Text122.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text122.Name = "Text122"
        AddHandler Me.Text122.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text122__GetValue)
        Me.Text122.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text122.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text122.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text122.Interaction = Nothing
        Me.Text122.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text122.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text122.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text122.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text123
        '
        Me.Text123 = New Stimulsoft.Report.Components.StiText()
        Me.Text123.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.85, 0.14, 0.72, 0.15)
        Me.Text123.Guid = "5b91049962d14744851a337da5e469d3"
        Me.Text123.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text123.Name = "Text123"
        AddHandler Me.Text123.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text123__GetValue)
        Me.Text123.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text123.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text123.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text123.Interaction = Nothing
        Me.Text123.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text123.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text123.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text123.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText()
        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.31, -0.01, 0.82, 0.15)
        Me.Text112.Guid = "11e53b22b8614003a28f6de63773bd81"
        Me.Text112.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text112.Name = "Text112"
        AddHandler Me.Text112.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text112__GetValue)
        Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text112.Interaction = Nothing
        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text112.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text114
        '
        Me.Text114 = New Stimulsoft.Report.Components.StiText()
        Me.Text114.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.86, -0.01, 0.76, 0.15)
        Me.Text114.Guid = "54c90b7e54c24d3faf91a1044923336e"
        Me.Text114.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text114.Name = "Text114"
        AddHandler Me.Text114.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text114__GetValue)
        Me.Text114.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text114.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text114.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text114.Interaction = Nothing
        Me.Text114.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text114.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text114.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text114.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText()
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.15, -0.01, 0.67, 0.15)
        Me.Text42.Guid = "69d14a0bfced4b8592bf6938019a5c97"
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.86, -0.01, 0.6, 0.15)
        Me.Text48.Guid = "d3ac61b8319746359ced2d8260666ce3"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, -0.01, 0.65, 0.3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.LightGray)
        '
        'Text110
        '
        Me.Text110 = New Stimulsoft.Report.Components.StiText()
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.14, 0.64, 0.15)
        Me.Text110.Guid = "559c8ada1ddb45ba8e8bb2f05c9a1f66"
        Me.Text110.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text110.Name = "Text110"
        AddHandler Me.Text110.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text110__GetValue)
        Me.Text110.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text110.Interaction = Nothing
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText()
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.0R, 0.65, 0.15)
        Me.Text109.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text109.Name = "Text109"
        AddHandler Me.Text109.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text109__GetValue)
        Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text109.Guid = Nothing
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel1
        '
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        '
        'Text83
        '
        Me.Text83 = New Stimulsoft.Report.Components.StiText()
        Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.64, -0.01, 0.65, 0.15)
        Me.Text83.Guid = "0208ef24d37243139de7a2902eb5129f"
        Me.Text83.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text83.Name = "Text83"
        AddHandler Me.Text83.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text83__GetValue)
        Me.Text83.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text83.Interaction = Nothing
        Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text83.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText()
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.26, -0.01, 0.79, 0.15)
        Me.Text86.Guid = "e2ea9407f72748c49ba0a14087b733e6"
        Me.Text86.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text86__GetValue)
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text86.Interaction = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text89
        '
        Me.Text89 = New Stimulsoft.Report.Components.StiText()
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.85, -0.01, 0.72, 0.15)
        Me.Text89.Guid = "699df9f0b5b84f27a3c0185db494a56f"
        Me.Text89.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text89.Name = "Text89"
        AddHandler Me.Text89.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text89__GetValue)
        Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text89.Interaction = Nothing
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text91
        '
        Me.Text91 = New Stimulsoft.Report.Components.StiText()
        Me.Text91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.25, -0.01, 0.59, 0.15)
        Me.Text91.Guid = "b6a57a20fff64781b297e1a262fd8014"
        Me.Text91.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text91.Name = "Text91"
        AddHandler Me.Text91.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text91__GetValue)
        Me.Text91.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text91.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text91.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text91.Interaction = Nothing
        Me.Text91.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text91.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text91.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text91.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text115
        '
        Me.Text115 = New Stimulsoft.Report.Components.StiText()
        Me.Text115.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.62, -0.01, 0.7, 0.15)
        Me.Text115.Guid = "d58d104bf7db4dbcbeb869e497e43463"
        Me.Text115.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text115.Name = "Text115"
        AddHandler Me.Text115.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text115__GetValue)
        Me.Text115.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text115.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text115.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text115.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text115.Interaction = Nothing
        Me.Text115.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text115.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text115.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text115.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text113
        '
        Me.Text113 = New Stimulsoft.Report.Components.StiText()
        Me.Text113.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.97, -0.01, 0.61, 0.15)
        Me.Text113.Guid = "10c194343c6745b5be77ac05514573ac"
        Me.Text113.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text113.Name = "Text113"
        AddHandler Me.Text113.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text113__GetValue)
        Me.Text113.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text113.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text113.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text113.Interaction = Nothing
        Me.Text113.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text113.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text113.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text113.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text117
        '
        Me.Text117 = New Stimulsoft.Report.Components.StiText()
        Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.58, -0.01, 0.65, 0.15)
        Me.Text117.Guid = "70cbcfa6be2343938894d72030deab37"
        Me.Text117.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text117.Name = "Text117"
        AddHandler Me.Text117.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text117__GetValue)
        Me.Text117.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text117.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text117.Interaction = Nothing
        Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text117.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Guid = Nothing
        Me.GroupFooterBand1.Interaction = Nothing
        '
        'GroupHeaderBand2
        '
        Me.GroupHeaderBand2 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeaderBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 4.94, 11.1, 0.11)
        AddHandler Me.GroupHeaderBand2.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand2__GetValue)
        Me.GroupHeaderBand2.Name = "GroupHeaderBand2"
        Me.GroupHeaderBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeaderBand2.Guid = Nothing
        Me.GroupHeaderBand2.Interaction = Nothing
        '
        'GroupHeaderBand3
        '
        Me.GroupHeaderBand3 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeaderBand3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 5.35, 11.1, 0.0R)
        AddHandler Me.GroupHeaderBand3.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeaderBand3__GetValue)
        Me.GroupHeaderBand3.Name = "GroupHeaderBand3"
        Me.GroupHeaderBand3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeaderBand3.Guid = Nothing
        Me.GroupHeaderBand3.Interaction = Nothing
        '
        'DataBand1
        '
        Me.DataBand1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.DataBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 5.65, 11.1, 0.18)
        Me.DataBand1.DataSourceName = "wtrec"
        Me.DataBand1.Guid = "5216249f5e764fd18196e12d609f9748"
        Me.DataBand1.Name = "DataBand1"
        AddHandler Me.DataBand1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.DataBand1__GetFilter)
        Me.DataBand1.Sort = New String() {"ASC", "TOT", "ASC", "PROC"}
        Me.DataBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.DataBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.DataBand1.BusinessObjectGuid = Nothing
        '
        'Text177
        '
        Me.Text177 = New Stimulsoft.Report.Components.StiText()
        Me.Text177.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.01, 3.04, 0.16)
        Me.Text177.Guid = "7ef927d68cd645619104b1a6bd17a425"
        Me.Text177.Name = "Text177"
        AddHandler Me.Text177.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text177__GetValue)
        Me.Text177.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text177.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text177.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text177.Interaction = Nothing
        Me.Text177.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text177.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text177.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text178
        '
        Me.Text178 = New Stimulsoft.Report.Components.StiText()
        Me.Text178.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.05, 0.01, 0.4, 0.16)
        AddHandler Me.Text178.BeforePrint, New System.EventHandler(AddressOf Me.Text178_Conditions)
        Me.Text178.Guid = "e7194caa4daf462ca01f92a301118d8a"
        Me.Text178.Name = "Text178"
        AddHandler Me.Text178.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text178__GetValue)
        Me.Text178.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text178.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text178.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text178.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text178.Interaction = Nothing
        Me.Text178.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text178.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text178.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text179
        '
        Me.Text179 = New Stimulsoft.Report.Components.StiText()
        Me.Text179.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.47, 0.01, 0.83, 0.16)
        Me.Text179.Guid = "658c330fef194f0cb41d091d55912e1d"
        Me.Text179.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text179.Name = "Text179"
        AddHandler Me.Text179.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text179__GetValue)
        Me.Text179.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text179.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text179.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text179.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text179.Interaction = Nothing
        Me.Text179.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text179.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text179.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text179.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text175
        '
        Me.Text175 = New Stimulsoft.Report.Components.StiText()
        Me.Text175.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.63, 0.01, 0.31, 0.16)
        AddHandler Me.Text175.BeforePrint, New System.EventHandler(AddressOf Me.Text175_Conditions)
        Me.Text175.Guid = "ad79b8873add42e39a4471bdde701f16"
        Me.Text175.Name = "Text175"
        AddHandler Me.Text175.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text175__GetValue)
        Me.Text175.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text175.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text175.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text175.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text175.Interaction = Nothing
        Me.Text175.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text175.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text175.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text158
        '
        Me.Text158 = New Stimulsoft.Report.Components.StiText()
        Me.Text158.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.01, 0.83, 0.16)
        AddHandler Me.Text158.BeforePrint, New System.EventHandler(AddressOf Me.Text158_Conditions)
        Me.Text158.Guid = "78b21e2ddeb04eda9ff8e98eb9c0c543"
        Me.Text158.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text158.Name = "Text158"
        AddHandler Me.Text158.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text158__GetValue)
        Me.Text158.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text158.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text158.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text158.Interaction = Nothing
        Me.Text158.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text158.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text158.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text158.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'DataBand1
        '
        Me.DataBand1.DataRelationName = Nothing
        Me.DataBand1.Interaction = Nothing
        Me.DataBand1.MasterComponent = Nothing
        '
        'GroupFooterBand3
        '
        Me.GroupFooterBand3 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooterBand3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 6.13, 11.1, 0.16)
        AddHandler Me.GroupFooterBand3.BeforePrint, New System.EventHandler(AddressOf Me.GroupFooterBand3_Conditions)
        Me.GroupFooterBand3.Name = "GroupFooterBand3"
        Me.GroupFooterBand3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text126
        '
        Me.Text126 = New Stimulsoft.Report.Components.StiText()
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 0.03, 1.57, 0.16)
        Me.Text126.Guid = "b21d716c08ab4d58bf821fbfcd9cd5d3"
        Me.Text126.Name = "Text126"
        AddHandler Me.Text126.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text126__GetValue)
        Me.Text126.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text126.Interaction = Nothing
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text127
        '
        Me.Text127 = New Stimulsoft.Report.Components.StiText()
        Me.Text127.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, -0.01, 0.83, 0.16)
        Me.Text127.Guid = "cee91ef830f8434796ceb2c386b5731c"
        Me.Text127.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text127.Name = "Text127"
        AddHandler Me.Text127.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text127__GetValue)
        Me.Text127.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text127.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text127.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text127.Interaction = Nothing
        Me.Text127.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text127.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text127.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text127.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text128
        '
        Me.Text128 = New Stimulsoft.Report.Components.StiText()
        Me.Text128.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.46, -0.01, 0.83, 0.16)
        Me.Text128.Guid = "9dc587564020466eb89d6d68fcd78591"
        Me.Text128.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text128.Name = "Text128"
        AddHandler Me.Text128.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text128__GetValue)
        Me.Text128.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text128.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text128.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text128.Interaction = Nothing
        Me.Text128.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text128.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text128.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text128.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive12
        '
        Me.HorizontalLinePrimitive12 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.39, 0.0R, 4.46, 0.01)
        Me.HorizontalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive12.Name = "HorizontalLinePrimitive12"
        Me.HorizontalLinePrimitive12.Style = Stimulsoft.Base.Drawing.StiPenStyle.DashDotDot
        Me.HorizontalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive12.Guid = Nothing
        Me.HorizontalLinePrimitive12.Interaction = Nothing
        Me.HorizontalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'GroupFooterBand3
        '
        Me.GroupFooterBand3.Guid = Nothing
        Me.GroupFooterBand3.Interaction = Nothing
        '
        'GroupFooterBand2
        '
        Me.GroupFooterBand2 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooterBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 6.59, 11.1, 0.21)
        Me.GroupFooterBand2.Name = "GroupFooterBand2"
        Me.GroupFooterBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text125
        '
        Me.Text125 = New Stimulsoft.Report.Components.StiText()
        Me.Text125.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.47, 0.05, 1.57, 0.16)
        Me.Text125.Guid = "0eab1b643d884b53ad3ce7fb26985a91"
        Me.Text125.Name = "Text125"
        AddHandler Me.Text125.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text125__GetValue)
        Me.Text125.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text125.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text125.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text125.Interaction = Nothing
        Me.Text125.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text125.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text125.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText()
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.46, 0.04, 0.83, 0.16)
        Me.Text129.Guid = "b99c4c3a77b544f4ba30ebee1664cda6"
        Me.Text129.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text129.Name = "Text129"
        AddHandler Me.Text129.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text129__GetValue)
        Me.Text129.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text129.Interaction = Nothing
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text124
        '
        Me.Text124 = New Stimulsoft.Report.Components.StiText()
        Me.Text124.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.04, 0.83, 0.16)
        Me.Text124.Guid = "20d080f2d65c44938e2b348cdb1f4f3c"
        Me.Text124.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text124.Name = "Text124"
        AddHandler Me.Text124.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text124__GetValue)
        Me.Text124.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text124.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text124.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text124.Interaction = Nothing
        Me.Text124.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text124.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text124.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text124.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive16
        '
        Me.HorizontalLinePrimitive16 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.35, 0.01, 4.43, 0.01)
        Me.HorizontalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive16.Guid = "fd0d6c414460404bb632dbb68715658d"
        Me.HorizontalLinePrimitive16.Name = "HorizontalLinePrimitive16"
        Me.HorizontalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive16.Interaction = Nothing
        Me.HorizontalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'GroupFooterBand2
        '
        Me.GroupFooterBand2.Guid = Nothing
        Me.GroupFooterBand2.Interaction = Nothing
        '
        'ReportSummaryBand1
        '
        Me.ReportSummaryBand1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummaryBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 7.1, 11.1, 0.36)
        Me.ReportSummaryBand1.KeepReportSummaryTogether = False
        Me.ReportSummaryBand1.Name = "ReportSummaryBand1"
        Me.ReportSummaryBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummaryBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text154
        '
        Me.Text154 = New Stimulsoft.Report.Components.StiText()
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 0.17, 3.45, 0.18)
        Me.Text154.Guid = "ed314b63af0348649efa6813f4a565c2"
        Me.Text154.Name = "Text154"
        AddHandler Me.Text154.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text154__GetValue)
        Me.Text154.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text154.Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text155
        '
        Me.Text155 = New Stimulsoft.Report.Components.StiText()
        Me.Text155.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.03, 0.17, 3.2, 0.18)
        Me.Text155.Guid = "69a8ec78c3e641faa2c6bc39a3b7bb57"
        Me.Text155.Name = "Text155"
        AddHandler Me.Text155.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text155__GetValue)
        Me.Text155.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text155.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text155.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text155.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text155.Interaction = Nothing
        Me.Text155.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text155.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text155.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text156
        '
        Me.Text156 = New Stimulsoft.Report.Components.StiText()
        Me.Text156.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.59, 0.17, 3.35, 0.18)
        Me.Text156.Guid = "08b96b172af8494daa23c1595b327655"
        Me.Text156.Name = "Text156"
        AddHandler Me.Text156.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text156__GetValue)
        Me.Text156.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text156.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text156.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text156.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text156.Interaction = Nothing
        Me.Text156.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text156.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text156.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'ReportSummaryBand1
        '
        Me.ReportSummaryBand1.Guid = Nothing
        Me.ReportSummaryBand1.Interaction = Nothing
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.35, 0.01, 1.41)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.36, 1.35, 0.01, 1.24)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 1.5, 0.01, 1.26)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "0a9b14fa8cc34a99b732027a53553710"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine25
        '
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.46, 1.36, 0.01, 1.41)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "abb7c1eef40a4c628180749c524010fb"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.09, 1.8, 0.01, 0.96)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 3.37, 0.01, 0.31)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.46, 3.36, 0.01, 0.31)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66, 3.37, 0.01, 0.31)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 3.27, 0.01, 0.41)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "be9f3af80a40422897e55aa1a36553b7"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.48, 3.37, 0.01, 0.3)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 3.37, 0.01, 0.31)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.04, 1.35, 0.01, 0.69)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "3692cde3f826462385fdeb41bd6c5fe8"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.48, 1.35, 0.01, 1.41)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "7d0763590a8e461a95db1200ea466771"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66, 1.35, 0.01, 1.41)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "38fd19959e81439dbf3b8d78385ca55c"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, 1.35, 0.01, 1.41)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "6ed135d3e8314f17aaa59168f889d879"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 1.36, 0.01, 1.4)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "21b25bce5a07479a90257bd47813a459"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.58, 1.35, 0.01, 1.4)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "42488b1c579043f5bab022488b21335c"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.59, 1.35, 0.01, 1.4)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "35872dc370144433bacc303debe0b6b0"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 1.35, 0.01, 1.41)
        Me.VerticalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive19.Guid = "50aa88603f6145f1a0dffc4c0c2fbca3"
        Me.VerticalLinePrimitive19.Name = "VerticalLinePrimitive19"
        Me.VerticalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive19.Interaction = Nothing
        Me.VerticalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive22
        '
        Me.VerticalLinePrimitive22 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 1.35, 0.01, 1.41)
        Me.VerticalLinePrimitive22.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive22.Guid = "6e0c2adb3bd74ca199070216ac9614d4"
        Me.VerticalLinePrimitive22.Name = "VerticalLinePrimitive22"
        Me.VerticalLinePrimitive22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive22.Interaction = Nothing
        Me.VerticalLinePrimitive22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.29, 1.35, 0.01, 1.41)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "ad42cae719424183a76cf1a53b1657fd"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, 3.24, 0.01, 0.44)
        Me.VerticalLinePrimitive23.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive23.Guid = "032ea6597fbf4457b420f06a954da11c"
        Me.VerticalLinePrimitive23.Name = "VerticalLinePrimitive23"
        Me.VerticalLinePrimitive23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive23.Interaction = Nothing
        Me.VerticalLinePrimitive23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 3.29, 0.01, 0.39)
        Me.VerticalLinePrimitive24.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive24.Guid = "75249fb79e03473e91a569ba3a8a3c67"
        Me.VerticalLinePrimitive24.Name = "VerticalLinePrimitive24"
        Me.VerticalLinePrimitive24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive24.Interaction = Nothing
        Me.VerticalLinePrimitive24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.58, 3.28, 0.01, 0.4)
        Me.VerticalLinePrimitive25.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive25.Guid = "389e5a0e681345f29ae59c6fcaf682be"
        Me.VerticalLinePrimitive25.Name = "VerticalLinePrimitive25"
        Me.VerticalLinePrimitive25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive25.Interaction = Nothing
        Me.VerticalLinePrimitive25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.26, 3.27, 0.01, 0.4)
        Me.VerticalLinePrimitive26.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive26.Guid = "faee54e4443f4354b697116eeae1aa1b"
        Me.VerticalLinePrimitive26.Name = "VerticalLinePrimitive26"
        Me.InitializeComponent5()
    End Sub
End Class
