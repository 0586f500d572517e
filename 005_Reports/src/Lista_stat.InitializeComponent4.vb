Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent4()
        AddHandler Text107.GetValue, AddressOf Me.Text107__GetValue
        Me.Text107.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text107.Guid = Nothing
        Me.Text107.Interaction = Nothing
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text108
        '
        Me.Text108 = New Stimulsoft.Report.Components.StiText
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.71, 0.26, 0.48, 0.2)
        Me.Text108.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text108.Name = "Text108"
        AddHandler Text108.GetValue, AddressOf Me.Text108__GetValue
        Me.Text108.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text108.Guid = Nothing
        Me.Text108.Interaction = Nothing
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.01, 0.59, 0.2)
        Me.Text109.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text109.Name = "Text109"
        AddHandler Text109.GetValue, AddressOf Me.Text109__GetValue
        Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text109.Guid = Nothing
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.15, 0.59, 0.2)
        Me.Text111.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text111.Name = "Text111"
        AddHandler Text111.GetValue, AddressOf Me.Text111__GetValue
        Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text111.Guid = Nothing
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText
        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 0.01, 0.56, 0.2)
        Me.Text112.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text112.Name = "Text112"
        AddHandler Text112.GetValue, AddressOf Me.Text112__GetValue
        Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text112.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text112.Guid = Nothing
        Me.Text112.Interaction = Nothing
        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text112.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text113
        '
        Me.Text113 = New Stimulsoft.Report.Components.StiText
        Me.Text113.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 0.13, 0.56, 0.2)
        Me.Text113.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text113.Name = "Text113"
        AddHandler Text113.GetValue, AddressOf Me.Text113__GetValue
        Me.Text113.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text113.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text113.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text113.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text113.Guid = Nothing
        Me.Text113.Interaction = Nothing
        Me.Text113.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text113.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text113.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text113.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text114
        '
        Me.Text114 = New Stimulsoft.Report.Components.StiText
        Me.Text114.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 0.28, 0.56, 0.2)
        Me.Text114.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text114.Name = "Text114"
        AddHandler Text114.GetValue, AddressOf Me.Text114__GetValue
        Me.Text114.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text114.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text114.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text114.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text114.Guid = Nothing
        Me.Text114.Interaction = Nothing
        Me.Text114.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text114.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text114.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text114.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text115
        '
        Me.Text115 = New Stimulsoft.Report.Components.StiText
        Me.Text115.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.01, 0.59, 0.2)
        Me.Text115.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text115.Name = "Text115"
        AddHandler Text115.GetValue, AddressOf Me.Text115__GetValue
        Me.Text115.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text115.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text115.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text115.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text115.Guid = Nothing
        Me.Text115.Interaction = Nothing
        Me.Text115.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text115.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text115.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text115.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text116
        '
        Me.Text116 = New Stimulsoft.Report.Components.StiText
        Me.Text116.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.12, 0.59, 0.2)
        Me.Text116.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text116.Name = "Text116"
        AddHandler Text116.GetValue, AddressOf Me.Text116__GetValue
        Me.Text116.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text116.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text116.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text116.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text116.Guid = Nothing
        Me.Text116.Interaction = Nothing
        Me.Text116.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text116.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text116.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text116.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text117
        '
        Me.Text117 = New Stimulsoft.Report.Components.StiText
        Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.26, 0.59, 0.2)
        Me.Text117.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text117.Name = "Text117"
        AddHandler Text117.GetValue, AddressOf Me.Text117__GetValue
        Me.Text117.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text117.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text117.Guid = Nothing
        Me.Text117.Interaction = Nothing
        Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text117.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text118
        '
        Me.Text118 = New Stimulsoft.Report.Components.StiText
        Me.Text118.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.99, 0.12, 0.59, 0.2)
        Me.Text118.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text118.Name = "Text118"
        AddHandler Text118.GetValue, AddressOf Me.Text118__GetValue
        Me.Text118.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text118.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text118.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text118.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text118.Guid = Nothing
        Me.Text118.Interaction = Nothing
        Me.Text118.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text118.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text118.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text118.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text119
        '
        Me.Text119 = New Stimulsoft.Report.Components.StiText
        Me.Text119.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.99, 0.26, 0.59, 0.2)
        Me.Text119.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text119.Name = "Text119"
        AddHandler Text119.GetValue, AddressOf Me.Text119__GetValue
        Me.Text119.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text119.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text119.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text119.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text119.Guid = Nothing
        Me.Text119.Interaction = Nothing
        Me.Text119.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text119.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text119.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text119.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text120
        '
        Me.Text120 = New Stimulsoft.Report.Components.StiText
        Me.Text120.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.01, 0.59, 0.2)
        Me.Text120.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text120.Name = "Text120"
        AddHandler Text120.GetValue, AddressOf Me.Text120__GetValue
        Me.Text120.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text120.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text120.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text120.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text120.Guid = Nothing
        Me.Text120.Interaction = Nothing
        Me.Text120.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text120.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text120.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text120.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text121
        '
        Me.Text121 = New Stimulsoft.Report.Components.StiText
        Me.Text121.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.12, 0.59, 0.2)
        Me.Text121.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text121.Name = "Text121"
        AddHandler Text121.GetValue, AddressOf Me.Text121__GetValue
        Me.Text121.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text121.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text121.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text121.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text121.Guid = Nothing
        Me.Text121.Interaction = Nothing
        Me.Text121.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text121.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text121.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text121.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text122
        '
        Me.Text122 = New Stimulsoft.Report.Components.StiText
        Me.Text122.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.26, 0.59, 0.2)
        Me.Text122.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text122.Name = "Text122"
        AddHandler Text122.GetValue, AddressOf Me.Text122__GetValue
        Me.Text122.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text122.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text122.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text122.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text122.Guid = Nothing
        Me.Text122.Interaction = Nothing
        Me.Text122.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text122.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text122.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text122.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text123
        '
        Me.Text123 = New Stimulsoft.Report.Components.StiText
        Me.Text123.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.01, 0.59, 0.2)
        Me.Text123.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text123.Name = "Text123"
        AddHandler Text123.GetValue, AddressOf Me.Text123__GetValue
        Me.Text123.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text123.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text123.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text123.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text123.Guid = Nothing
        Me.Text123.Interaction = Nothing
        Me.Text123.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text123.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text123.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text123.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text124
        '
        Me.Text124 = New Stimulsoft.Report.Components.StiText
        Me.Text124.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.12, 0.59, 0.2)
        Me.Text124.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text124.Name = "Text124"
        AddHandler Text124.GetValue, AddressOf Me.Text124__GetValue
        Me.Text124.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text124.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text124.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text124.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text124.Guid = Nothing
        Me.Text124.Interaction = Nothing
        Me.Text124.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text124.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text124.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text124.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text125
        '
        Me.Text125 = New Stimulsoft.Report.Components.StiText
        Me.Text125.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.26, 0.59, 0.2)
        Me.Text125.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text125.Name = "Text125"
        AddHandler Text125.GetValue, AddressOf Me.Text125__GetValue
        Me.Text125.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text125.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text125.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text125.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text125.Guid = Nothing
        Me.Text125.Interaction = Nothing
        Me.Text125.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text125.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text125.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text125.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text126
        '
        Me.Text126 = New Stimulsoft.Report.Components.StiText
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.89, 0.01, 0.59, 0.2)
        Me.Text126.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text126.Name = "Text126"
        AddHandler Text126.GetValue, AddressOf Me.Text126__GetValue
        Me.Text126.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text126.Guid = Nothing
        Me.Text126.Interaction = Nothing
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text127
        '
        Me.Text127 = New Stimulsoft.Report.Components.StiText
        Me.Text127.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.89, 0.26, 0.59, 0.2)
        Me.Text127.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text127.Name = "Text127"
        AddHandler Text127.GetValue, AddressOf Me.Text127__GetValue
        Me.Text127.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text127.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text127.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text127.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text127.Guid = Nothing
        Me.Text127.Interaction = Nothing
        Me.Text127.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text127.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text127.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text127.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text153
        '
        Me.Text153 = New Stimulsoft.Report.Components.StiText
        Me.Text153.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.57, 0.28, 0.52, 0.14)
        Me.Text153.Guid = "3cc023371e10430dbe419f43faf3904b"
        Me.Text153.Name = "Text153"
        AddHandler Text153.GetValue, AddressOf Me.Text153__GetValue
        Me.Text153.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text153.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text153.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text153.Interaction = Nothing
        Me.Text153.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text153.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text153.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text185
        '
        Me.Text185 = New Stimulsoft.Report.Components.StiText
        Me.Text185.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.49, 0.26, 0.26, 0.2)
        Me.Text185.Guid = "dd3589a5c8fe48038b7c6e7fe58b0e0e"
        Me.Text185.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text185.Name = "Text185"
        AddHandler Text185.GetValue, AddressOf Me.Text185__GetValue
        Me.Text185.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text185.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text185.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text185.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text185.Interaction = Nothing
        Me.Text185.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text185.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text185.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text185.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text110
        '
        Me.Text110 = New Stimulsoft.Report.Components.StiText
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.29, 0.59, 0.2)
        Me.Text110.Guid = "5debd792a09e4561aa1afa7a1960ea62"
        Me.Text110.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text110.Name = "Text110"
        AddHandler Text110.GetValue, AddressOf Me.Text110__GetValue
        Me.Text110.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text110.Interaction = Nothing
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text172
        '
        Me.Text172 = New Stimulsoft.Report.Components.StiText
        Me.Text172.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.0, -0.01, 0.57, 0.2)
        Me.Text172.Guid = "aa4e59f41e234578893d73775a95d6e2"
        Me.Text172.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text172.Name = "Text172"
        AddHandler Text172.GetValue, AddressOf Me.Text172__GetValue
        Me.Text172.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text172.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text172.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text172.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text172.Interaction = Nothing
        Me.Text172.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text172.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text172.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text172.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text150
        '
        Me.Text150 = New Stimulsoft.Report.Components.StiText
        Me.Text150.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.21, 0.26, 0.39, 0.2)
        Me.Text150.Guid = "5d63961c62e94a2283ebe44eb389a2cf"
        Me.Text150.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text150.Name = "Text150"
        AddHandler Text150.GetValue, AddressOf Me.Text150__GetValue
        Me.Text150.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text150.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text150.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text150.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text150.Interaction = Nothing
        Me.Text150.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text150.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text150.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text150.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text157
        '
        Me.Text157 = New Stimulsoft.Report.Components.StiText
        Me.Text157.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.71, 0.26, 0.49, 0.2)
        Me.Text157.Guid = "850346397f654b2b857241e2a05865f9"
        Me.Text157.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text157.Name = "Text157"
        AddHandler Text157.GetValue, AddressOf Me.Text157__GetValue
        Me.Text157.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text157.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text157.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text157.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text157.Interaction = Nothing
        Me.Text157.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text157.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text157.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text157.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0!, 4.49, 11.6, 1.69)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.03, 1.37, 0.2)
        Me.Text43.Name = "Text43"
        AddHandler Text43.GetValue, AddressOf Me.Text43__GetValue
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text43.Guid = Nothing
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text95
        '
        Me.Text95 = New Stimulsoft.Report.Components.StiText
        Me.Text95.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.61, 0.24, 0.59, 0.2)
        Me.Text95.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text95.Name = "Text95"
        AddHandler Text95.GetValue, AddressOf Me.Text95__GetValue
        Me.Text95.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text95.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text95.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text95.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text95.Guid = Nothing
        Me.Text95.Interaction = Nothing
        Me.Text95.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text95.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text95.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text95.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text97
        '
        Me.Text97 = New Stimulsoft.Report.Components.StiText
        Me.Text97.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.25, 0.59, 0.2)
        Me.Text97.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text97.Name = "Text97"
        AddHandler Text97.GetValue, AddressOf Me.Text97__GetValue
        Me.Text97.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text97.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text97.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text97.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text97.Guid = Nothing
        Me.Text97.Interaction = Nothing
        Me.Text97.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text97.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text97.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text97.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text98
        '
        Me.Text98 = New Stimulsoft.Report.Components.StiText
        Me.Text98.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.1, 0.59, 0.2)
        Me.Text98.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text98.Name = "Text98"
        AddHandler Text98.GetValue, AddressOf Me.Text98__GetValue
        Me.Text98.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text98.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text98.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text98.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text98.Guid = Nothing
        Me.Text98.Interaction = Nothing
        Me.Text98.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text98.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text98.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text98.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text104
        '
        Me.Text104 = New Stimulsoft.Report.Components.StiText
        Me.Text104.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, 0.26, 0.59, 0.2)
        Me.Text104.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text104.Name = "Text104"
        AddHandler Text104.GetValue, AddressOf Me.Text104__GetValue
        Me.Text104.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text104.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text104.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text104.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text104.Guid = Nothing
        Me.Text104.Interaction = Nothing
        Me.Text104.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text104.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text104.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text104.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text105
        '
        Me.Text105 = New Stimulsoft.Report.Components.StiText
        Me.Text105.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, 0.12, 0.59, 0.2)
        Me.Text105.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text105.Name = "Text105"
        AddHandler Text105.GetValue, AddressOf Me.Text105__GetValue
        Me.Text105.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text105.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text105.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text105.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text105.Guid = Nothing
        Me.Text105.Interaction = Nothing
        Me.Text105.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text105.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text105.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text105.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.12, 0.59, 0.2)
        Me.Text129.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text129.Name = "Text129"
        AddHandler Text129.GetValue, AddressOf Me.Text129__GetValue
        Me.Text129.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text129.Guid = Nothing
        Me.Text129.Interaction = Nothing
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text130
        '
        Me.Text130 = New Stimulsoft.Report.Components.StiText
        Me.Text130.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.71, 0.26, 0.48, 0.2)
        Me.Text130.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text130.Name = "Text130"
        AddHandler Text130.GetValue, AddressOf Me.Text130__GetValue
        Me.Text130.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text130.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text130.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text130.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text130.Guid = Nothing
        Me.Text130.Interaction = Nothing
        Me.Text130.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text130.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text130.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text130.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.12, 0.59, 0.2)
        Me.Text133.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text133.Name = "Text133"
        AddHandler Text133.GetValue, AddressOf Me.Text133__GetValue
        Me.Text133.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text133.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text133.Guid = Nothing
        Me.Text133.Interaction = Nothing
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text135
        '
        Me.Text135 = New Stimulsoft.Report.Components.StiText
        Me.Text135.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.83, 0.12, 0.56, 0.2)
        Me.Text135.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text135.Name = "Text135"
        AddHandler Text135.GetValue, AddressOf Me.Text135__GetValue
        Me.Text135.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text135.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text135.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text135.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text135.Guid = Nothing
        Me.Text135.Interaction = Nothing
        Me.Text135.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text135.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text135.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text135.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text136
        '
        Me.Text136 = New Stimulsoft.Report.Components.StiText
        Me.Text136.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.83, 0.26, 0.56, 0.2)
        Me.Text136.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text136.Name = "Text136"
        AddHandler Text136.GetValue, AddressOf Me.Text136__GetValue
        Me.Text136.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text136.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text136.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text136.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text136.Guid = Nothing
        Me.Text136.Interaction = Nothing
        Me.Text136.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text136.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text136.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text136.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text138
        '
        Me.Text138 = New Stimulsoft.Report.Components.StiText
        Me.Text138.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.12, 0.6, 0.2)
        Me.Text138.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text138.Name = "Text138"
        AddHandler Text138.GetValue, AddressOf Me.Text138__GetValue
        Me.Text138.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text138.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text138.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text138.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text138.Guid = Nothing
        Me.Text138.Interaction = Nothing
        Me.Text138.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text138.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text138.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text138.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text139
        '
        Me.Text139 = New Stimulsoft.Report.Components.StiText
        Me.Text139.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.26, 0.6, 0.2)
        Me.Text139.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text139.Name = "Text139"
        AddHandler Text139.GetValue, AddressOf Me.Text139__GetValue
        Me.Text139.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text139.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text139.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text139.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text139.Guid = Nothing
        Me.Text139.Interaction = Nothing
        Me.Text139.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text139.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text139.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text139.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text140
        '
        Me.Text140 = New Stimulsoft.Report.Components.StiText
        Me.Text140.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.99, 0.12, 0.59, 0.2)
        Me.Text140.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text140.Name = "Text140"
        AddHandler Text140.GetValue, AddressOf Me.Text140__GetValue
        Me.Text140.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text140.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text140.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text140.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text140.Guid = Nothing
        Me.Text140.Interaction = Nothing
        Me.Text140.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text140.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text140.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text140.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text141
        '
        Me.Text141 = New Stimulsoft.Report.Components.StiText
        Me.Text141.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.99, 0.26, 0.59, 0.2)
        Me.Text141.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text141.Name = "Text141"
        AddHandler Text141.GetValue, AddressOf Me.Text141__GetValue
        Me.Text141.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text141.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text141.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text141.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text141.Guid = Nothing
        Me.Text141.Interaction = Nothing
        Me.Text141.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text141.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text141.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text141.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text143
        '
        Me.Text143 = New Stimulsoft.Report.Components.StiText
        Me.Text143.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.12, 0.59, 0.2)
        Me.Text143.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text143.Name = "Text143"
        AddHandler Text143.GetValue, AddressOf Me.Text143__GetValue
        Me.Text143.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text143.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text143.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text143.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text143.Guid = Nothing
        Me.Text143.Interaction = Nothing
        Me.Text143.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text143.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text143.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text143.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text144
        '
        Me.Text144 = New Stimulsoft.Report.Components.StiText
        Me.Text144.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.26, 0.59, 0.2)
        Me.Text144.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text144.Name = "Text144"
        AddHandler Text144.GetValue, AddressOf Me.Text144__GetValue
        Me.Text144.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text144.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text144.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text144.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text144.Guid = Nothing
        Me.Text144.Interaction = Nothing
        Me.Text144.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text144.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text144.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text144.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text146
        '
        Me.Text146 = New Stimulsoft.Report.Components.StiText
        Me.Text146.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.12, 0.59, 0.2)
        Me.Text146.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text146.Name = "Text146"
        AddHandler Text146.GetValue, AddressOf Me.Text146__GetValue
        Me.Text146.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text146.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text146.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text146.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text146.Guid = Nothing
        Me.Text146.Interaction = Nothing
        Me.Text146.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text146.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text146.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text146.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text147
        '
        Me.Text147 = New Stimulsoft.Report.Components.StiText
        Me.Text147.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.26, 0.59, 0.2)
        Me.Text147.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text147.Name = "Text147"
        AddHandler Text147.GetValue, AddressOf Me.Text147__GetValue
        Me.Text147.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text147.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text147.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text147.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text147.Guid = Nothing
        Me.Text147.Interaction = Nothing
        Me.Text147.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text147.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text147.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text147.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text149
        '
        Me.Text149 = New Stimulsoft.Report.Components.StiText
        Me.Text149.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.88, 0.26, 0.59, 0.2)
        Me.Text149.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text149.Name = "Text149"
        AddHandler Text149.GetValue, AddressOf Me.Text149__GetValue
        Me.Text149.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text149.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text149.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text149.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text149.Guid = Nothing
        Me.Text149.Interaction = Nothing
        Me.Text149.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text149.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text149.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text149.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text152
        '
        Me.Text152 = New Stimulsoft.Report.Components.StiText
        Me.Text152.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.56, 0.22, 0.52, 0.14)
        Me.Text152.Name = "Text152"
        AddHandler Text152.GetValue, AddressOf Me.Text152__GetValue
        Me.Text152.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text152.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text152.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text152.Guid = Nothing
        Me.Text152.Interaction = Nothing
        Me.Text152.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text152.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text152.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text154
        '
        Me.Text154 = New Stimulsoft.Report.Components.StiText
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15, 1.49, 3.1, 0.18)
        Me.Text154.Name = "Text154"
        AddHandler Text154.GetValue, AddressOf Me.Text154__GetValue
        Me.Text154.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text154.Guid = Nothing
        Me.Text154.Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text155
        '
        Me.Text155 = New Stimulsoft.Report.Components.StiText
        Me.Text155.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.35, 1.49, 2.93, 0.18)
        Me.Text155.Guid = "6f4cd02470744ce2bca12119dd1cde9b"
        Me.Text155.Name = "Text155"
        AddHandler Text155.GetValue, AddressOf Me.Text155__GetValue
        Me.Text155.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text155.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text155.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text155.Font = New System.Drawing.Font("Arial", 8.0!)
        InitializeComponent5()
    End Sub

End Class
