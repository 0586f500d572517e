Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText()
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, 0.12, 0.86, 0.2)
        Me.Text109.Guid = "19c6d27c60f84a74a3fde38bf33c29dd"
        Me.Text109.Name = "Text109"
        AddHandler Me.Text109.GetValue, AddressOf Me.Text109__GetValue
        Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text110
        '
        Me.Text110 = New Stimulsoft.Report.Components.StiText()
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.73, 0.46, 0.41, 0.2)
        Me.Text110.Guid = "ece34aff3b0e4bbcb599f2ebea33eada"
        Me.Text110.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text110.Name = "Text110"
        AddHandler Me.Text110.GetValue, AddressOf Me.Text110__GetValue
        Me.Text110.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text110.Interaction = Nothing
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText()
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.89, 1.0R, 0.8R, 0.2R)
        Me.Text111.Guid = "657a25b81c6e413ab3286d1daa774df6"
        Me.Text111.Name = "Text111"
        AddHandler Me.Text111.GetValue, AddressOf Me.Text111__GetValue
        Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText()
        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.89, 1.29, 0.4R, 0.2R)
        Me.Text112.Guid = "b29d9c4579774dceabb148f2cfc48ac5"
        Me.Text112.Name = "Text112"
        AddHandler Me.Text112.GetValue, AddressOf Me.Text112__GetValue
        Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text112.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text112.Interaction = Nothing
        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text114
        '
        Me.Text114 = New Stimulsoft.Report.Components.StiText()
        Me.Text114.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.23, 1.5R, 0.3R, 0.2R)
        Me.Text114.Guid = "8e778430f38f4021a13869c657bbcfb6"
        Me.Text114.Name = "Text114"
        AddHandler Me.Text114.GetValue, AddressOf Me.Text114__GetValue
        Me.Text114.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text114.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text114.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text114.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text114.Interaction = Nothing
        Me.Text114.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text114.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text114.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text117
        '
        Me.Text117 = New Stimulsoft.Report.Components.StiText()
        Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 1.69R, 0.73R, 0.2R)
        Me.Text117.Guid = "c82518ab937a43bb8aa9e038908208a7"
        Me.Text117.Name = "Text117"
        AddHandler Me.Text117.GetValue, AddressOf Me.Text117__GetValue
        Me.Text117.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text117.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text117.Interaction = Nothing
        Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text122
        '
        Me.Text122 = New Stimulsoft.Report.Components.StiText()
        Me.Text122.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.19, 0.45R, 0.72R, 0.2R)
        Me.Text122.Guid = "cc1914689f854e57b28054f98585f5e9"
        Me.Text122.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text122.Name = "Text122"
        AddHandler Me.Text122.GetValue, AddressOf Me.Text122__GetValue
        Me.Text122.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text122.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text122.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text122.Interaction = Nothing
        Me.Text122.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text122.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text122.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text122.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text123
        '
        Me.Text123 = New Stimulsoft.Report.Components.StiText()
        Me.Text123.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.17, 1.69R, 0.28R, 0.2R)
        Me.Text123.Guid = "7f04177ff0af47f692b55ab709384078"
        Me.Text123.Name = "Text123"
        AddHandler Me.Text123.GetValue, AddressOf Me.Text123__GetValue
        Me.Text123.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text123.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text123.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text123.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text123.Interaction = Nothing
        Me.Text123.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text123.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text123.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text74
        '
        Me.Text74 = New Stimulsoft.Report.Components.StiText()
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 1.51R, 0.5R, 0.2R)
        Me.Text74.Guid = "4be1056d365f4e83af96ff0445b5eaf7"
        Me.Text74.Name = "Text74"
        AddHandler Me.Text74.GetValue, AddressOf Me.Text74__GetValue
        Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text74.Interaction = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text59
        '
        Me.Text59 = New Stimulsoft.Report.Components.StiText()
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, 0.45R, 0.62R, 0.2R)
        Me.Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text59.Name = "Text59"
        AddHandler Me.Text59.GetValue, AddressOf Me.Text59__GetValue
        Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text59.Guid = Nothing
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text63
        '
        Me.Text63 = New Stimulsoft.Report.Components.StiText()
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 0.42R, 0.72R, 0.2R)
        Me.Text63.Guid = "e2a24aacec944573b43932b006252ef1"
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, AddressOf Me.Text63__GetValue
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text63.Interaction = Nothing
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text64
        '
        Me.Text64 = New Stimulsoft.Report.Components.StiText()
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.78R, 0.4R, 1.16R, 0.2R)
        Me.Text64.Guid = "63f6b1b3ef544add9580c3263b5e07eb"
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, AddressOf Me.Text64__GetValue
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Me.Text65 = New Stimulsoft.Report.Components.StiText()
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5R, 0.57R, 1.24R, 0.2R)
        Me.Text65.Guid = "433d9a6a7d1043acaa9faa1306d7b5a5"
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, AddressOf Me.Text65__GetValue
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text66
        '
        Me.Text66 = New Stimulsoft.Report.Components.StiText()
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 0.59R, 0.44R, 0.2R)
        Me.Text66.Guid = "d36cf777b5624add90f8a29eceed1c68"
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, AddressOf Me.Text66__GetValue
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text68
        '
        Me.Text68 = New Stimulsoft.Report.Components.StiText()
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 1.19R, 0.96R, 0.2R)
        Me.Text68.Guid = "58a66c3c7e0f476b89a367f6ef1896be"
        Me.Text68.Name = "Text68"
        AddHandler Me.Text68.GetValue, AddressOf Me.Text68__GetValue
        Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text68.Interaction = Nothing
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text69
        '
        Me.Text69 = New Stimulsoft.Report.Components.StiText()
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.02R, 1.18R, 0.71R, 0.2R)
        Me.Text69.Guid = "401737ee86be4d1c9fc5d32eed8a2dea"
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, AddressOf Me.Text69__GetValue
        Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text69.Interaction = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text70
        '
        Me.Text70 = New Stimulsoft.Report.Components.StiText()
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.73R, 0.97R, 4.77R, 0.2R)
        Me.Text70.Guid = "6ebd86f883394465923cc352aa1c4f9d"
        Me.Text70.Name = "Text70"
        AddHandler Me.Text70.GetValue, AddressOf Me.Text70__GetValue
        Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text70.Interaction = Nothing
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text72
        '
        Me.Text72 = New Stimulsoft.Report.Components.StiText()
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.72R, 1.67R, 2.88R, 0.2R)
        Me.Text72.Guid = "2a3e3cc6c29e428f986ce44d6f068382"
        Me.Text72.Name = "Text72"
        AddHandler Me.Text72.GetValue, AddressOf Me.Text72__GetValue
        Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text72.Interaction = Nothing
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text73
        '
        Me.Text73 = New Stimulsoft.Report.Components.StiText()
        Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.46R, 1.68R, 0.9R, 0.2R)
        Me.Text73.Guid = "f7341785d22841d5bc0e92e63143945d"
        Me.Text73.Name = "Text73"
        AddHandler Me.Text73.GetValue, AddressOf Me.Text73__GetValue
        Me.Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text73.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text73.Interaction = Nothing
        Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text73.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text75
        '
        Me.Text75 = New Stimulsoft.Report.Components.StiText()
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.42R, 1.48R, 0.75R, 0.2R)
        Me.Text75.Guid = "99ece623c4c245b9bb1a36b26a7d8d57"
        Me.Text75.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text75.Name = "Text75"
        AddHandler Me.Text75.GetValue, AddressOf Me.Text75__GetValue
        Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text75.Interaction = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, True, False, " ")
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.01, 0.46R, 0.48R, 0.2R)
        Me.Text48.Guid = "7ab4026801dd4825965123d8e28877b1"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, AddressOf Me.Text48__GetValue
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText()
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5R, 0.45R, 0.8R, 0.2R)
        Me.Text50.Guid = "2562efd9e4c8423db101b9ba89f0e6cc"
        Me.Text50.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, AddressOf Me.Text50__GetValue
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text57
        '
        Me.Text57 = New Stimulsoft.Report.Components.StiText()
        Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.81R, 0.46R, 0.23R, 0.2R)
        Me.Text57.Guid = "7bcab0e3ab0b402baa44c663a8a0a4d3"
        Me.Text57.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text57.Name = "Text57"
        AddHandler Me.Text57.GetValue, AddressOf Me.Text57__GetValue
        Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text57.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text57.Interaction = Nothing
        Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text58
        '
        Me.Text58 = New Stimulsoft.Report.Components.StiText()
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08R, 0.08R, 0.48R, 0.2R)
        Me.Text58.Guid = "1de766448dcd4380b7c3bce2d165b2b4"
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, AddressOf Me.Text58__GetValue
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text71
        '
        Me.Text71 = New Stimulsoft.Report.Components.StiText()
        Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51R, 0.08R, 0.76R, 0.2R)
        Me.Text71.Guid = "f3bf7f12de9947ec82d988b3dd20bf32"
        Me.Text71.Name = "Text71"
        AddHandler Me.Text71.GetValue, AddressOf Me.Text71__GetValue
        Me.Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text71.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text71.Interaction = Nothing
        Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText()
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.27R, 0.08R, 0.24R, 0.2R)
        Me.Text76.Guid = "16e03498590b468fbaea01bc57af40ca"
        Me.Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, AddressOf Me.Text76__GetValue
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text108
        '
        Me.Text108 = New Stimulsoft.Report.Components.StiText()
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.5R, 0.08R, 0.72R, 0.2R)
        Me.Text108.Guid = "6e8f0e5f661349d0b478e37630775ed2"
        Me.Text108.Name = "Text108"
        AddHandler Me.Text108.GetValue, AddressOf Me.Text108__GetValue
        Me.Text108.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text108.Interaction = Nothing
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text113
        '
        Me.Text113 = New Stimulsoft.Report.Components.StiText()
        Me.Text113.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12R, 1.46R, 0.5R, 0.2R)
        Me.Text113.Guid = "46e1b46ba9024ac5a28fdf83546d0b70"
        Me.Text113.Name = "Text113"
        AddHandler Me.Text113.GetValue, AddressOf Me.Text113__GetValue
        Me.Text113.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text113.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text113.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text113.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text113.Interaction = Nothing
        Me.Text113.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text113.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text113.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Image4
        '
        Me.Image4 = New Stimulsoft.Report.Components.StiImage()
        Me.Image4.AspectRatio = True
        Me.Image4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.63R, 1.3R, 1.27R, 1.05R)
        Me.Image4.Guid = "e3383fcdb1c5436f8936c47e50d64f18"
        Me.Image4.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
        AddHandler Me.Image4.GetImageData, AddressOf Me.Image4__GetImageData
        Me.Image4.Name = "Image4"
        Me.Image4.Stretch = True
        Me.Image4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Image4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Image4.Image = Nothing
        Me.Image4.Interaction = Nothing
        '
        'Text161
        '
        Me.Text161 = New Stimulsoft.Report.Components.StiText()
        Me.Text161.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.88R, 1.13R, 4.61R, 0.2R)
        Me.Text161.Guid = "e44b0fef49b34af7a37a8e22d2340b02"
        Me.Text161.Name = "Text161"
        AddHandler Me.Text161.GetValue, AddressOf Me.Text161__GetValue
        Me.Text161.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text161.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text161.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text161.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text161.Interaction = Nothing
        Me.Text161.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text161.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text161.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine25
        '
        Me.HorizontalLine25 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 7.4R, 0.01R)
        Me.HorizontalLine25.Color = System.Drawing.Color.Black
        Me.HorizontalLine25.Guid = "774836c72c9d4d30898ee6ab4bf7bb7c"
        Me.HorizontalLine25.Name = "HorizontalLine25"
        Me.HorizontalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine25.Interaction = Nothing
        Me.HorizontalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive38
        '
        Me.StartPointPrimitive38 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive38.Guid = "f13cfbfc87a949b286fa0ebd6fe80740"
        Me.StartPointPrimitive38.Name = "StartPointPrimitive38"
        Me.StartPointPrimitive38.ReferenceToGuid = "96fa95b384344cbfb88633d92e95eae3"
        Me.StartPointPrimitive38.Interaction = Nothing
        '
        'HorizontalLine26
        '
        Me.HorizontalLine26 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 1.88R, 7.4R, 0.01R)
        Me.HorizontalLine26.Color = System.Drawing.Color.Black
        Me.HorizontalLine26.Guid = "c347e6c5c4964c5280ad1a9c581a1bc5"
        Me.HorizontalLine26.Name = "HorizontalLine26"
        Me.HorizontalLine26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine26.Interaction = Nothing
        Me.HorizontalLine26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 1.88R, 0.0R, 0.0R)
        Me.EndPointPrimitive30.Guid = "5b82f98a48e3471bb2632032cbdec310"
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "96fa95b384344cbfb88633d92e95eae3"
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'HorizontalLine28
        '
        Me.HorizontalLine28 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.54R, 1.64R, 3.9R, 0.01R)
        Me.HorizontalLine28.Color = System.Drawing.Color.Black
        Me.HorizontalLine28.Guid = "b7ee518ad40e4e5b9cd70d0bd7bf353e"
        Me.HorizontalLine28.Name = "HorizontalLine28"
        Me.HorizontalLine28.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine28.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine28.Interaction = Nothing
        Me.HorizontalLine28.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive39
        '
        Me.StartPointPrimitive39 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive39.Guid = "bf96452c5ce84157bada52100ebb81c7"
        Me.StartPointPrimitive39.Name = "StartPointPrimitive39"
        Me.StartPointPrimitive39.ReferenceToGuid = "34ea6b081ba044cdaee4f31d16fd02e3"
        Me.StartPointPrimitive39.Interaction = Nothing
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.45R, 1.88R, 0.0R, 0.0R)
        Me.EndPointPrimitive32.Guid = "70d07acda021466a9ee8008486a1b8c8"
        Me.EndPointPrimitive32.Name = "EndPointPrimitive32"
        Me.EndPointPrimitive32.ReferenceToGuid = "34ea6b081ba044cdaee4f31d16fd02e3"
        Me.EndPointPrimitive32.Interaction = Nothing
        '
        'HorizontalLine32
        '
        Me.HorizontalLine32 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 7.4R, 0.01R)
        Me.HorizontalLine32.Color = System.Drawing.Color.Black
        Me.HorizontalLine32.Guid = "e86a1385e08845468ab8aae0757f3382"
        Me.HorizontalLine32.Name = "HorizontalLine32"
        Me.HorizontalLine32.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine32.Interaction = Nothing
        Me.HorizontalLine32.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive40
        '
        Me.StartPointPrimitive40 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive40.Guid = "48efd0e1e92d41e9899ec1141a5e14c9"
        Me.StartPointPrimitive40.Name = "StartPointPrimitive40"
        Me.StartPointPrimitive40.ReferenceToGuid = "16eb31859ae24287a091af4e19e47b8a"
        Me.StartPointPrimitive40.Interaction = Nothing
        '
        'EndPointPrimitive33
        '
        Me.EndPointPrimitive33 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 1.68R, 0.0R, 0.0R)
        Me.EndPointPrimitive33.Guid = "a981a1e0cee34d8f8066abcb272c1b08"
        Me.EndPointPrimitive33.Name = "EndPointPrimitive33"
        Me.EndPointPrimitive33.ReferenceToGuid = "16eb31859ae24287a091af4e19e47b8a"
        Me.EndPointPrimitive33.Interaction = Nothing
        '
        'StartPointPrimitive41
        '
        Me.StartPointPrimitive41 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive41.Guid = "e0c179751cde4a5ebb61bd40727cd568"
        Me.StartPointPrimitive41.Name = "StartPointPrimitive41"
        Me.StartPointPrimitive41.ReferenceToGuid = "63deda7b7eb845558fa8ef02f19aace4"
        Me.StartPointPrimitive41.Interaction = Nothing
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.45R, 1.68R, 0.0R, 0.0R)
        Me.EndPointPrimitive34.Guid = "1a972e507f3d4ca7ba221ca03a845c87"
        Me.EndPointPrimitive34.Name = "EndPointPrimitive34"
        Me.EndPointPrimitive34.ReferenceToGuid = "63deda7b7eb845558fa8ef02f19aace4"
        Me.EndPointPrimitive34.Interaction = Nothing
        '
        'HorizontalLine12
        '
        Me.HorizontalLine12 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.7R, 1.11R, 4.75R, 0.01R)
        Me.HorizontalLine12.Color = System.Drawing.Color.Black
        Me.HorizontalLine12.Guid = "5afd7c234ebd4583bf5a2f5b8dc39233"
        Me.HorizontalLine12.Name = "HorizontalLine12"
        Me.HorizontalLine12.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine12.Interaction = Nothing
        Me.HorizontalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine14
        '
        Me.HorizontalLine14 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 7.4R, 0.01R)
        Me.HorizontalLine14.Color = System.Drawing.Color.Black
        Me.HorizontalLine14.Guid = "ad0301be682e4aa78582e0434dfa0200"
        Me.HorizontalLine14.Name = "HorizontalLine14"
        Me.HorizontalLine14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine14.Interaction = Nothing
        Me.HorizontalLine14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive13.Guid = "e15ec07a0e15407fb726f07ca318c65f"
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "852afab439a942b38417be95ee81ecec"
        Me.StartPointPrimitive13.Interaction = Nothing
        '
        'HorizontalLine16
        '
        Me.HorizontalLine16 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 1.88R, 7.4R, 0.01R)
        Me.HorizontalLine16.Color = System.Drawing.Color.FromArgb(255, 70, 70, 70)
        Me.HorizontalLine16.Guid = "48bf0aab228343fabb307d98f0fc679e"
        Me.HorizontalLine16.Name = "HorizontalLine16"
        Me.HorizontalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine16.Interaction = Nothing
        Me.HorizontalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 1.88R, 0.0R, 0.0R)
        Me.EndPointPrimitive13.Guid = "b859be1b39c54045bc43d1f2257def1c"
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "852afab439a942b38417be95ee81ecec"
        Me.EndPointPrimitive13.Interaction = Nothing
        '
        'HorizontalLine19
        '
        Me.HorizontalLine19 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.41R, 1.64R, 0.8R, 0.01R)
        Me.HorizontalLine19.Color = System.Drawing.Color.Black
        Me.HorizontalLine19.Guid = "895b02a2ac9e4c98bdf34ab0876d4ee9"
        Me.HorizontalLine19.Name = "HorizontalLine19"
        Me.HorizontalLine19.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine19.Interaction = Nothing
        Me.HorizontalLine19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine21
        '
        Me.HorizontalLine21 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.62R, 1.81R, 3.5R, 0.01R)
        Me.HorizontalLine21.Color = System.Drawing.Color.Black
        Me.HorizontalLine21.Guid = "76e4aaba13c24250b5fac66362414e64"
        Me.HorizontalLine21.Name = "HorizontalLine21"
        Me.HorizontalLine21.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine21.Interaction = Nothing
        Me.HorizontalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine22
        '
        Me.HorizontalLine22 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.37R, 1.82R, 1.08R, 0.01R)
        Me.HorizontalLine22.Color = System.Drawing.Color.Black
        Me.HorizontalLine22.Guid = "7009781cc17c4c5c8045b38ab3d51fc6"
        Me.HorizontalLine22.Name = "HorizontalLine22"
        Me.HorizontalLine22.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine22.Interaction = Nothing
        Me.HorizontalLine22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive35
        '
        Me.StartPointPrimitive35 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive35.Guid = "051a764996b84f9c8efca7bb5bc06228"
        Me.StartPointPrimitive35.Name = "StartPointPrimitive35"
        Me.StartPointPrimitive35.ReferenceToGuid = "af447791c1df45b49c28b313e7540fd8"
        Me.StartPointPrimitive35.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.45R, 1.88R, 0.0R, 0.0R)
        Me.EndPointPrimitive26.Guid = "2cbfd221869541168ad414d56d2025df"
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "af447791c1df45b49c28b313e7540fd8"
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.35R, 1.45R, 5.07R, 0.01R)
        Me.HorizontalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive7.Guid = "a8a9f191ad31469bb8db2e8786f2af8d"
        Me.HorizontalLinePrimitive7.Name = "HorizontalLinePrimitive7"
        Me.HorizontalLinePrimitive7.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive7.Interaction = Nothing
        Me.HorizontalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 7.4R, 0.01R)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.FromArgb(255, 70, 70, 70)
        Me.HorizontalLinePrimitive2.Guid = "df6d89944a9f47af93305887d7ebeca5"
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "55fc833ee6e5434399d80ba7b7842a47"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05R, 1.68R, 0.0R, 0.0R)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "55fc833ee6e5434399d80ba7b7842a47"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "d27991d1775b4498832dd645b4281dc5"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.45R, 1.68R, 0.0R, 0.0R)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "d27991d1775b4498832dd645b4281dc5"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'HorizontalLine13
        '
        Me.HorizontalLine13 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.06R, 0.61R, 0.66R, 0.01R)
        Me.HorizontalLine13.Color = System.Drawing.Color.Black
        Me.HorizontalLine13.Guid = "5172b787a9b34ce79e81480a325973c2"
        Me.HorizontalLine13.Name = "HorizontalLine13"
        Me.HorizontalLine13.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine13.Interaction = Nothing
        Me.HorizontalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine24
        '
        Me.HorizontalLine24 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.11R, 0.61R, 0.9R, 0.01R)
        Me.HorizontalLine24.Color = System.Drawing.Color.Black
        Me.HorizontalLine24.Guid = "877407e28efd42c0bc67cafdab070021"
        Me.HorizontalLine24.Name = "HorizontalLine24"
        Me.HorizontalLine24.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine24.Interaction = Nothing
        Me.HorizontalLine24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive42
        '
        Me.StartPointPrimitive42 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive42.Name = "StartPointPrimitive42"
        Me.StartPointPrimitive42.ReferenceToGuid = "16eb31859ae24287a091af4e19e47b8a"
        Me.StartPointPrimitive42.Guid = Nothing
        Me.StartPointPrimitive42.Interaction = Nothing
        '
        'EndPointPrimitive35
        '
        Me.EndPointPrimitive35 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 1.68R, 0.0R, 0.0R)
        Me.EndPointPrimitive35.Name = "EndPointPrimitive35"
        Me.EndPointPrimitive35.ReferenceToGuid = "16eb31859ae24287a091af4e19e47b8a"
        Me.EndPointPrimitive35.Guid = Nothing
        Me.EndPointPrimitive35.Interaction = Nothing
        '
        'StartPointPrimitive43
        '
        Me.StartPointPrimitive43 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive43.Name = "StartPointPrimitive43"
        Me.StartPointPrimitive43.ReferenceToGuid = "63deda7b7eb845558fa8ef02f19aace4"
        Me.StartPointPrimitive43.Guid = Nothing
        Me.StartPointPrimitive43.Interaction = Nothing
        '
        'EndPointPrimitive38
        '
        Me.EndPointPrimitive38 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 1.68R, 0.0R, 0.0R)
        Me.EndPointPrimitive38.Name = "EndPointPrimitive38"
        Me.EndPointPrimitive38.ReferenceToGuid = "63deda7b7eb845558fa8ef02f19aace4"
        Me.EndPointPrimitive38.Guid = Nothing
        Me.EndPointPrimitive38.Interaction = Nothing
        '
        'StartPointPrimitive44
        '
        Me.StartPointPrimitive44 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive44.Name = "StartPointPrimitive44"
        Me.StartPointPrimitive44.ReferenceToGuid = "96fa95b384344cbfb88633d92e95eae3"
        Me.StartPointPrimitive44.Guid = Nothing
        Me.StartPointPrimitive44.Interaction = Nothing
        '
        'EndPointPrimitive39
        '
        Me.EndPointPrimitive39 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 1.88R, 0.0R, 0.0R)
        Me.EndPointPrimitive39.Name = "EndPointPrimitive39"
        Me.EndPointPrimitive39.ReferenceToGuid = "96fa95b384344cbfb88633d92e95eae3"
        Me.EndPointPrimitive39.Guid = Nothing
        Me.EndPointPrimitive39.Interaction = Nothing
        '
        'StartPointPrimitive46
        '
        Me.StartPointPrimitive46 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 0.08R, 0.0R, 0.0R)
        Me.StartPointPrimitive46.Name = "StartPointPrimitive46"
        Me.StartPointPrimitive46.ReferenceToGuid = "34ea6b081ba044cdaee4f31d16fd02e3"
        Me.StartPointPrimitive46.Guid = Nothing
        Me.StartPointPrimitive46.Interaction = Nothing
        '
        'EndPointPrimitive40
        '
        Me.EndPointPrimitive40 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.44R, 1.88R, 0.0R, 0.0R)
        Me.EndPointPrimitive40.Name = "EndPointPrimitive40"
        Me.EndPointPrimitive40.ReferenceToGuid = "34ea6b081ba044cdaee4f31d16fd02e3"
        Me.EndPointPrimitive40.Guid = Nothing
        Me.EndPointPrimitive40.Interaction = Nothing
        '
        'HorizontalLine20
        '
        Me.HorizontalLine20 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.51R, 0.61R, 0.78R, 0.01R)
        Me.HorizontalLine20.Color = System.Drawing.Color.Black
        Me.HorizontalLine20.Guid = "ba2c73b484284d61b54808a7d4a081c6"
        Me.HorizontalLine20.Name = "HorizontalLine20"
        Me.HorizontalLine20.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine20.Interaction = Nothing
        Me.HorizontalLine20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.78R, 0.32R, 0.0R, 0.0R)
        Me.StartPointPrimitive47.Name = "StartPointPrimitive47"
        Me.StartPointPrimitive47.ReferenceToGuid = "5831b26fb9294c539c10fdf994c1c1e1"
        Me.StartPointPrimitive47.Guid = Nothing
        Me.StartPointPrimitive47.Interaction = Nothing
        '
        'EndPointPrimitive41
        '
        Me.EndPointPrimitive41 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.35R, 0.77R, 0.0R, 0.0R)
        Me.EndPointPrimitive41.Name = "EndPointPrimitive41"
        Me.EndPointPrimitive41.ReferenceToGuid = "5831b26fb9294c539c10fdf994c1c1e1"
        Me.EndPointPrimitive41.Guid = Nothing
        Me.EndPointPrimitive41.Interaction = Nothing
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.72R, 1.29R, 4.71R, 0.01R)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "12c4ec78db6a4c83bca4596560477c63"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Panel1
        '
        Me.Panel1.Interaction = Nothing
        '
        'Panel2
        '
        Me.Panel2 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08R, -0.02R, 7.6R, 1.76R)
        AddHandler Me.Panel2.BeforePrint, AddressOf Me.Panel2_Conditions
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Image3
        '
        Me.Image3 = New Stimulsoft.Report.Components.StiImage()
        Me.Image3.AspectRatio = True
        Me.Image3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01R, 0.5R, 1.21R, 1.16R)
        Me.Image3.Guid = "c322bd8dfb5d4f0a9548dc185654c15a"
        Me.Image3.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
        AddHandler Me.Image3.GetImageData, AddressOf Me.Image3__GetImageData
        Me.Image3.Name = "Image3"
        Me.Image3.Stretch = True
        Me.Image3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Image3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Image3.Image = Nothing
        Me.Image3.Interaction = Nothing
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14R, 0.3R, 1.0R, 0.19R)
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, AddressOf Me.Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text16.Guid = Nothing
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.92R, 0.32R, 0.4R, 0.2R)
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, AddressOf Me.Text21__GetValue
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Guid = Nothing
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText()
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.88R, 0.63R, 0.79R, 0.18R)
        Me.Text22.Guid = "1ddb78f618b845ba9b3c9e378c118964"
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text34
        '
        Me.Text34 = New Stimulsoft.Report.Components.StiText()
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.97R, 0.29R, 1.1R, 0.2R)
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, AddressOf Me.Text34__GetValue
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0R, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text34.Guid = Nothing
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        InitializeComponent4()
    End Sub

End Class
