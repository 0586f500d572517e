Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'Text57
        '
        Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text57.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text57.Guid = Nothing
        Me.Text57.Interaction = Nothing
        Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text57.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text83
        '
        Me.Text83 = New Stimulsoft.Report.Components.StiText
        Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.0R, 0.55, 0.2)
        Me.Text83.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text83.Name = "Text83"
        AddHandler Me.Text83.GetValue, AddressOf Text83__GetValue
        Me.Text83.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text83.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text83.Guid = Nothing
        Me.Text83.Interaction = Nothing
        Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text83.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text84
        '
        Me.Text84 = New Stimulsoft.Report.Components.StiText
        Me.Text84.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.15, 0.55, 0.2)
        Me.Text84.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text84.Name = "Text84"
        AddHandler Me.Text84.GetValue, AddressOf Text84__GetValue
        Me.Text84.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text84.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text84.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text84.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text84.Guid = Nothing
        Me.Text84.Interaction = Nothing
        Me.Text84.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text84.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text84.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text84.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text85
        '
        Me.Text85 = New Stimulsoft.Report.Components.StiText
        Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.35, 0.55, 0.2)
        Me.Text85.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text85.Name = "Text85"
        AddHandler Me.Text85.GetValue, AddressOf Text85__GetValue
        Me.Text85.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text85.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text85.Guid = Nothing
        Me.Text85.Interaction = Nothing
        Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text85.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, "", 3, True, False, " ")
        Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.81, 0.0R, 0.65, 0.2)
        Me.Text86.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, AddressOf Text86__GetValue
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text86.Guid = Nothing
        Me.Text86.Interaction = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, " ", 3, True, False, " ")
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text87
        '
        Me.Text87 = New Stimulsoft.Report.Components.StiText
        Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.82, 0.35, 0.65, 0.2)
        Me.Text87.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text87.Name = "Text87"
        AddHandler Me.Text87.GetValue, AddressOf Text87__GetValue
        Me.Text87.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text87.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text87.Guid = Nothing
        Me.Text87.Interaction = Nothing
        Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text87.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ",", 2, " ", 3, True, False, " ")
        Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.56, 0.19, 0.23, 0.2)
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, AddressOf Text6__GetValue
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text6.Guid = Nothing
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text151
        '
        Me.Text151 = New Stimulsoft.Report.Components.StiText
        Me.Text151.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.71, 0.31, 0.59, 0.14)
        Me.Text151.Name = "Text151"
        AddHandler Me.Text151.GetValue, AddressOf Text151__GetValue
        Me.Text151.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text151.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text151.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text151.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text151.Guid = Nothing
        Me.Text151.Interaction = Nothing
        Me.Text151.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text151.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text151.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text158
        '
        Me.Text158 = New Stimulsoft.Report.Components.StiText
        Me.Text158.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.06, 0.28, 0.82, 0.14)
        Me.Text158.Guid = "49dd45edd19748fa8a093710056bfb7b"
        Me.Text158.Name = "Text158"
        AddHandler Me.Text158.GetValue, AddressOf Text158__GetValue
        Me.Text158.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text158.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text158.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text158.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text158.Interaction = Nothing
        Me.Text158.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text158.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text158.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text161
        '
        Me.Text161 = New Stimulsoft.Report.Components.StiText
        Me.Text161.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.2, 0.15, 0.06, 0.2)
        Me.Text161.Guid = "139719df9cc14b30a065c32136838c5d"
        Me.Text161.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text161.Name = "Text161"
        AddHandler Me.Text161.GetValue, AddressOf Text161__GetValue
        Me.Text161.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text161.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text161.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text161.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text161.Interaction = Nothing
        Me.Text161.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text161.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text161.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text161.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text162
        '
        Me.Text162 = New Stimulsoft.Report.Components.StiText
        Me.Text162.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.92, 0.34, 0.26, 0.2)
        Me.Text162.Guid = "3c7dad5428e445a48c2a9f0a3bf72da8"
        Me.Text162.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text162.Name = "Text162"
        AddHandler Me.Text162.GetValue, AddressOf Text162__GetValue
        Me.Text162.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text162.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text162.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text162.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text162.Interaction = Nothing
        Me.Text162.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text162.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text162.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text162.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text163
        '
        Me.Text163 = New Stimulsoft.Report.Components.StiText
        Me.Text163.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.28, 0.34, 0.26, 0.2)
        Me.Text163.Guid = "43b45d09229145099e0f0f60af7b381d"
        Me.Text163.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text163.Name = "Text163"
        AddHandler Me.Text163.GetValue, AddressOf Text163__GetValue
        Me.Text163.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text163.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text163.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text163.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text163.Interaction = Nothing
        Me.Text163.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text163.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text163.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text163.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text164
        '
        Me.Text164 = New Stimulsoft.Report.Components.StiText
        Me.Text164.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.2, 0.34, 0.06, 0.2)
        Me.Text164.Guid = "05244bdfe7ad431c89cc54ec7ef0c8f9"
        Me.Text164.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text164.Name = "Text164"
        AddHandler Me.Text164.GetValue, AddressOf Text164__GetValue
        Me.Text164.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text164.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text164.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text164.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text164.Interaction = Nothing
        Me.Text164.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text164.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text164.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text164.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text165
        '
        Me.Text165 = New Stimulsoft.Report.Components.StiText
        Me.Text165.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.25, 0.15, 0.16)
        AddHandler Me.Text165.BeforePrint, AddressOf Text165_Conditions
        Me.Text165.Guid = "f0fb1ac910c248f89f414df88f7c4ab2"
        Me.Text165.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text165.Name = "Text165"
        AddHandler Me.Text165.GetValue, AddressOf Text165__GetValue
        Me.Text165.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text165.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text165.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text165.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text165.Interaction = Nothing
        Me.Text165.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text165.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text165.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text169
        '
        Me.Text169 = New Stimulsoft.Report.Components.StiText
        Me.Text169.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.63, 0.19, 0.27, 0.2)
        Me.Text169.Guid = "6b8a4b1ac4364760af9bfaffee48ccdb"
        Me.Text169.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text169.Name = "Text169"
        AddHandler Me.Text169.GetValue, AddressOf Text169__GetValue
        Me.Text169.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text169.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text169.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text169.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text169.Interaction = Nothing
        Me.Text169.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text169.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text169.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text169.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text174
        '
        Me.Text174 = New Stimulsoft.Report.Components.StiText
        Me.Text174.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.0R, 0.24, 0.2)
        AddHandler Me.Text174.BeforePrint, AddressOf Text174_Conditions
        Me.Text174.Guid = "9b955494cb954257aeae98743d2eb0ac"
        Me.Text174.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text174.Name = "Text174"
        AddHandler Me.Text174.GetValue, AddressOf Text174__GetValue
        Me.Text174.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text174.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text174.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text174.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text174.Interaction = Nothing
        Me.Text174.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text174.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text174.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text175
        '
        Me.Text175 = New Stimulsoft.Report.Components.StiText
        Me.Text175.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.15, 0.28, 0.2)
        AddHandler Me.Text175.BeforePrint, AddressOf Text175_Conditions
        Me.Text175.Guid = "9af25a88e391434696fff29db869c49e"
        Me.Text175.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text175.Name = "Text175"
        AddHandler Me.Text175.GetValue, AddressOf Text175__GetValue
        Me.Text175.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text175.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text175.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text175.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text175.Interaction = Nothing
        Me.Text175.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text175.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text175.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text176
        '
        Me.Text176 = New Stimulsoft.Report.Components.StiText
        Me.Text176.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.35, 0.24, 0.2)
        AddHandler Me.Text176.BeforePrint, AddressOf Text176_Conditions
        Me.Text176.Guid = "0eedb9c3b5a441afaf7cb96b4c20718e"
        Me.Text176.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text176.Name = "Text176"
        AddHandler Me.Text176.GetValue, AddressOf Text176__GetValue
        Me.Text176.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text176.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text176.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text176.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text176.Interaction = Nothing
        Me.Text176.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text176.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text176.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text177
        '
        Me.Text177 = New Stimulsoft.Report.Components.StiText
        Me.Text177.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.82, 0.0R, 0.24, 0.2)
        AddHandler Me.Text177.BeforePrint, AddressOf Text177_Conditions
        Me.Text177.Guid = "837ce251bfcf488abcbf35288f008503"
        Me.Text177.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text177.Name = "Text177"
        AddHandler Me.Text177.GetValue, AddressOf Text177__GetValue
        Me.Text177.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text177.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text177.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text177.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text177.Interaction = Nothing
        Me.Text177.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text177.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text177.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text180
        '
        Me.Text180 = New Stimulsoft.Report.Components.StiText
        Me.Text180.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.91, 0.19, 0.27, 0.2)
        Me.Text180.Guid = "8d11f3b727d94238949cd7f5300ebcb3"
        Me.Text180.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text180.Name = "Text180"
        AddHandler Me.Text180.GetValue, AddressOf Text180__GetValue
        Me.Text180.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text180.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text180.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text180.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text180.Interaction = Nothing
        Me.Text180.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text180.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text180.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text180.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text183
        '
        Me.Text183 = New Stimulsoft.Report.Components.StiText
        Me.Text183.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, 0.36, 0.27, 0.2)
        Me.Text183.Guid = "8c9d6d6794594b9f80a069f7357ea830"
        Me.Text183.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text183.Name = "Text183"
        AddHandler Me.Text183.GetValue, AddressOf Text183__GetValue
        Me.Text183.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text183.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text183.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text183.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text183.Interaction = Nothing
        Me.Text183.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text183.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text183.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text183.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text187
        '
        Me.Text187 = New Stimulsoft.Report.Components.StiText
        Me.Text187.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.34, 0.04, 1.25, 0.13)
        AddHandler Me.Text187.BeforePrint, AddressOf Text187_Conditions
        Me.Text187.Guid = "a5436753bc154e65a6342df335b322d1"
        Me.Text187.Name = "Text187"
        AddHandler Me.Text187.GetValue, AddressOf Text187__GetValue
        Me.Text187.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text187.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text187.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text187.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text187.Interaction = Nothing
        Me.Text187.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text187.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text187.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text188
        '
        Me.Text188 = New Stimulsoft.Report.Components.StiText
        Me.Text188.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.34, 0.41, 1.11, 0.12)
        AddHandler Me.Text188.BeforePrint, AddressOf Text188_Conditions
        Me.Text188.Guid = "e715f38c93bf439f82c1e1ce1485e79e"
        Me.Text188.Name = "Text188"
        AddHandler Me.Text188.GetValue, AddressOf Text188__GetValue
        Me.Text188.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text188.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text188.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text188.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text188.Interaction = Nothing
        Me.Text188.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text188.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text188.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text189
        '
        Me.Text189 = New Stimulsoft.Report.Components.StiText
        Me.Text189.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.34, 0.28, 1.25, 0.13)
        AddHandler Me.Text189.BeforePrint, AddressOf Text189_Conditions
        Me.Text189.Guid = "228cd739b03f4836ab12003f5e7833af"
        Me.Text189.Name = "Text189"
        AddHandler Me.Text189.GetValue, AddressOf Text189__GetValue
        Me.Text189.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text189.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text189.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text189.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text189.Interaction = Nothing
        Me.Text189.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text189.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text189.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text190
        '
        Me.Text190 = New Stimulsoft.Report.Components.StiText
        Me.Text190.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.34, 0.13, 1.25, 0.13)
        AddHandler Me.Text190.BeforePrint, AddressOf Text190_Conditions
        Me.Text190.Guid = "cb61bae89b4b48059d4a119f8deefb84"
        Me.Text190.Name = "Text190"
        AddHandler Me.Text190.GetValue, AddressOf Text190__GetValue
        Me.Text190.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text190.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text190.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text190.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text190.Interaction = Nothing
        Me.Text190.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text190.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text190.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.25, 0.38, 0.55, 0.2)
        Me.Text40.Guid = "6cb5f90612fe489f92efd0b90646071b"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, AddressOf Text40__GetValue
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text171
        '
        Me.Text171 = New Stimulsoft.Report.Components.StiText
        Me.Text171.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.05, -0.01, 0.47, 0.2)
        Me.Text171.Guid = "a7b83da9faeb46c2903402a1451d932f"
        Me.Text171.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text171.Name = "Text171"
        AddHandler Me.Text171.GetValue, AddressOf Text171__GetValue
        Me.Text171.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text171.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text171.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text171.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text171.Interaction = Nothing
        Me.Text171.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text171.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text171.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text171.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text182
        '
        Me.Text182 = New Stimulsoft.Report.Components.StiText
        Me.Text182.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.93, -0.01, 0.16, 0.16)
        Me.Text182.Guid = "e178f538defe4b6ba1912565f6e31ce8"
        Me.Text182.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text182.Name = "Text182"
        AddHandler Me.Text182.GetValue, AddressOf Text182__GetValue
        Me.Text182.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text182.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text182.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text182.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text182.Interaction = Nothing
        Me.Text182.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text182.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text182.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text182.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.63, 0.49, 0.48, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Guid = Nothing
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "ae5a512c91eb4f01898874026828d416"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.54, 0.0R, 0.0R)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "ae5a512c91eb4f01898874026828d416"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "ce94ae17fdec401c8e9ed1d5c358a1ea"
        Me.StartPointPrimitive17.Guid = Nothing
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.61, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "ce94ae17fdec401c8e9ed1d5c358a1ea"
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "d0e22a59000d4453b5ea6f811ef9f9e6"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "d0e22a59000d4453b5ea6f811ef9f9e6"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "4fc0c236a8234d00982d43029051eb4d"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.81, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "4fc0c236a8234d00982d43029051eb4d"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.48, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "608026e4728c456d8ebbd5c29c6a4e11"
        Me.StartPointPrimitive20.Guid = Nothing
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.49, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "608026e4728c456d8ebbd5c29c6a4e11"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "b3c921a5b1a64e71a43fd8084af6da15"
        Me.StartPointPrimitive21.Guid = Nothing
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.21, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "b3c921a5b1a64e71a43fd8084af6da15"
        Me.EndPointPrimitive21.Guid = Nothing
        Me.EndPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "b7b9f551c71e4830a61d00c9b967a695"
        Me.StartPointPrimitive22.Guid = Nothing
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.86, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "b7b9f551c71e4830a61d00c9b967a695"
        Me.EndPointPrimitive22.Guid = Nothing
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "f7e775621bfd48ee83ef750148f0da33"
        Me.StartPointPrimitive23.Guid = Nothing
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.41, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "f7e775621bfd48ee83ef750148f0da33"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.0R, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "5ffb9a71bf81467999c12379950eb565"
        Me.StartPointPrimitive24.Guid = Nothing
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.01, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "5ffb9a71bf81467999c12379950eb565"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "0f702029a21a446794fda69afb6d1699"
        Me.StartPointPrimitive25.Guid = Nothing
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "0f702029a21a446794fda69afb6d1699"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "5e412eaf8d7d489b96b887eee87fd9bb"
        Me.StartPointPrimitive26.Guid = Nothing
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.21, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "5e412eaf8d7d489b96b887eee87fd9bb"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.8, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "22012109e79d4f57835dc4f670fd75f4"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.81, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "22012109e79d4f57835dc4f670fd75f4"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.55, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "6d846616b8c04372816b414cc7c03cd8"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.55, 0.54, 0.0R, 0.0R)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "6d846616b8c04372816b414cc7c03cd8"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.3, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "852d7a942e384f99a6a9282b9e7580d5"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.31, 0.55, 0.0R, 0.0R)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "852d7a942e384f99a6a9282b9e7580d5"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.0R, 0.0R, 0.0R)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "379efc97ab564c7c8771cae88c106675"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.54, 0.0R, 0.0R)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "379efc97ab564c7c8771cae88c106675"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.55, 9.99, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Data1
        '
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 3.7, 11.6, 0.49)
        AddHandler Me.GroupFooter1.BeforePrint, AddressOf GroupFooter1_Conditions
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text89
        '
        Me.Text89 = New Stimulsoft.Report.Components.StiText
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.33, 0.03, 0.36, 0.2)
        Me.Text89.Name = "Text89"
        AddHandler Me.Text89.GetValue, AddressOf Text89__GetValue
        Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text89.Guid = Nothing
        Me.Text89.Interaction = Nothing
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text91
        '
        Me.Text91 = New Stimulsoft.Report.Components.StiText
        Me.Text91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.61, 0.27, 0.59, 0.2)
        Me.Text91.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text91.Name = "Text91"
        AddHandler Me.Text91.GetValue, AddressOf Text91__GetValue
        Me.Text91.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text91.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text91.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text91.Guid = Nothing
        Me.Text91.Interaction = Nothing
        Me.Text91.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text91.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text91.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text91.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text92
        '
        Me.Text92 = New Stimulsoft.Report.Components.StiText
        Me.Text92.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.02, 0.59, 0.2)
        Me.Text92.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text92.Name = "Text92"
        AddHandler Me.Text92.GetValue, AddressOf Text92__GetValue
        Me.Text92.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text92.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text92.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text92.Guid = Nothing
        Me.Text92.Interaction = Nothing
        Me.Text92.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text92.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text92.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text92.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text93
        '
        Me.Text93 = New Stimulsoft.Report.Components.StiText
        Me.Text93.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.17, 0.59, 0.2)
        Me.Text93.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text93.Name = "Text93"
        AddHandler Me.Text93.GetValue, AddressOf Text93__GetValue
        Me.Text93.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text93.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text93.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text93.Guid = Nothing
        Me.Text93.Interaction = Nothing
        Me.Text93.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text93.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text93.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text93.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text94
        '
        Me.Text94 = New Stimulsoft.Report.Components.StiText
        Me.Text94.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.29, 0.59, 0.2)
        Me.Text94.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text94.Name = "Text94"
        AddHandler Me.Text94.GetValue, AddressOf Text94__GetValue
        Me.Text94.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text94.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text94.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text94.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text94.Guid = Nothing
        Me.Text94.Interaction = Nothing
        Me.Text94.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text94.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text94.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text94.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text99
        '
        Me.Text99 = New Stimulsoft.Report.Components.StiText
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.74, 0.03, 2.33, 0.2)
        Me.Text99.Name = "Text99"
        AddHandler Me.Text99.GetValue, AddressOf Text99__GetValue
        Me.Text99.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text99.Guid = Nothing
        Me.Text99.Interaction = Nothing
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text100
        '
        Me.Text100 = New Stimulsoft.Report.Components.StiText
        Me.Text100.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, 0.01, 0.59, 0.2)
        Me.Text100.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text100.Name = "Text100"
        AddHandler Me.Text100.GetValue, AddressOf Text100__GetValue
        Me.Text100.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text100.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text100.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text100.Guid = Nothing
        Me.Text100.Interaction = Nothing
        Me.Text100.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text100.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text100.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text100.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text101
        '
        Me.Text101 = New Stimulsoft.Report.Components.StiText
        Me.Text101.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.86, 0.28, 0.62, 0.2)
        Me.Text101.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text101.Name = "Text101"
        AddHandler Me.Text101.GetValue, AddressOf Text101__GetValue
        Me.Text101.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text101.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text101.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text101.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text101.Guid = Nothing
        Me.Text101.Interaction = Nothing
        Me.Text101.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text101.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text101.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text101.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text102
        '
        Me.Text102 = New Stimulsoft.Report.Components.StiText
        Me.Text102.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, 0.14, 0.59, 0.2)
        Me.Text102.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text102.Name = "Text102"
        AddHandler Me.Text102.GetValue, AddressOf Text102__GetValue
        Me.Text102.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text102.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text102.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text102.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text102.Guid = Nothing
        Me.Text102.Interaction = Nothing
        Me.Text102.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text102.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text102.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text102.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text106
        '
        Me.Text106 = New Stimulsoft.Report.Components.StiText
        Me.Text106.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.01, 0.59, 0.2)
        Me.Text106.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text106.Name = "Text106"
        AddHandler Me.Text106.GetValue, AddressOf Text106__GetValue
        Me.Text106.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text106.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text106.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text106.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text106.Guid = Nothing
        Me.Text106.Interaction = Nothing
        Me.Text106.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text106.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text106.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, "", 3, True, False, " ")
        Me.Text106.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text107
        '
        Me.Text107 = New Stimulsoft.Report.Components.StiText
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.12, 0.59, 0.2)
        Me.Text107.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text107.Name = "Text107"

        InitializeComponent4()

    End Sub
End Class
