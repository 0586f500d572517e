Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'Text60
        '
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, AddressOf Me.Text60__GetValue
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text60.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText
        Me.Text61.CanGrow = True
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.98, 0.22, 0.17, 0.2)
        Me.Text61.Guid = "3ea2076abdb2421793ef0a70a0acc815"
        Me.Text61.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, AddressOf Me.Text61__GetValue
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text61.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        Me.Text19.CanGrow = True
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.47, 0.21, 0.17, 0.2)
        Me.Text19.Guid = "fd2322c95314407b8ac2583802cb460d"
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, AddressOf Me.Text19__GetValue
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text19.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.CanGrow = True
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.29, 0, 0.24, 0.2)
        Me.Text45.Guid = "d10dd2651dc346308fd8779c23b787e5"
        Me.Text45.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, AddressOf Me.Text45__GetValue
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text45.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text38
        '
        Me.Text38 = New Stimulsoft.Report.Components.StiText
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88, 0.11, 0.22, 0.18)
        Me.Text38.Guid = "31ab997a3a7e4148beebdea39da958fc"
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, AddressOf Me.Text38__GetValue
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text38.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88, 0.45, 0.22, 0.19)
        Me.Text40.Guid = "19e591eade274092b05ceb2e4f7b995b"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, AddressOf Me.Text40__GetValue
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text40.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.34, 0.11, 0.18, 0.17)
        Me.Text53.Guid = "a6c23ebd04cc4c8ea0e158e772d17470"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, AddressOf Me.Text53__GetValue
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text53.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text85
        '
        Me.Text85 = New Stimulsoft.Report.Components.StiText
        Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.34, 0.45, 0.18, 0.17)
        Me.Text85.Guid = "b9d95c174c0c49bf9c147db8ce55dc82"
        Me.Text85.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text85.Name = "Text85"
        AddHandler Me.Text85.GetValue, AddressOf Me.Text85__GetValue
        Me.Text85.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text85.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text85.Interaction = Nothing
        Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text87
        '
        Me.Text87 = New Stimulsoft.Report.Components.StiText
        Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0.12, 0.18, 0.17)
        Me.Text87.Guid = "f1fd02fb5f8440cf8f98eeda573511fe"
        Me.Text87.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text87.Name = "Text87"
        AddHandler Me.Text87.GetValue, AddressOf Me.Text87__GetValue
        Me.Text87.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text87.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text87.Interaction = Nothing
        Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text89
        '
        Me.Text89 = New Stimulsoft.Report.Components.StiText
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0.45, 0.18, 0.17)
        Me.Text89.Guid = "f3080ba18e7049d29183021ef3dd444a"
        Me.Text89.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text89.Name = "Text89"
        AddHandler Me.Text89.GetValue, AddressOf Me.Text89__GetValue
        Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text89.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text89.Interaction = Nothing
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text91
        '
        Me.Text91 = New Stimulsoft.Report.Components.StiText
        Me.Text91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.13, 0.18, 0.18)
        Me.Text91.Guid = "8fa8cae7d1564733b29ab27b51b43392"
        Me.Text91.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text91.Name = "Text91"
        AddHandler Me.Text91.GetValue, AddressOf Me.Text91__GetValue
        Me.Text91.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text91.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text91.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text91.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text91.Interaction = Nothing
        Me.Text91.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text91.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text91.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text93
        '
        Me.Text93 = New Stimulsoft.Report.Components.StiText
        Me.Text93.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.46, 0.18, 0.19)
        Me.Text93.Guid = "ce7440134b0041aa9b4ca8523ab0540d"
        Me.Text93.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text93.Name = "Text93"
        AddHandler Me.Text93.GetValue, AddressOf Me.Text93__GetValue
        Me.Text93.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text93.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text93.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text93.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text93.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text93.Interaction = Nothing
        Me.Text93.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text93.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text93.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text95
        '
        Me.Text95 = New Stimulsoft.Report.Components.StiText
        Me.Text95.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 0.12, 0.18, 0.17)
        Me.Text95.Guid = "765fccef24c74c1fba968f4f3a4c9b25"
        Me.Text95.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text95.Name = "Text95"
        AddHandler Me.Text95.GetValue, AddressOf Me.Text95__GetValue
        Me.Text95.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text95.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text95.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text95.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text95.Interaction = Nothing
        Me.Text95.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text95.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text95.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text97
        '
        Me.Text97 = New Stimulsoft.Report.Components.StiText
        Me.Text97.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 0.46, 0.18, 0.17)
        Me.Text97.Guid = "84c7ef7be7dc4f958a25dd7f4680c147"
        Me.Text97.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text97.Name = "Text97"
        AddHandler Me.Text97.GetValue, AddressOf Me.Text97__GetValue
        Me.Text97.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text97.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text97.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text97.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text97.Interaction = Nothing
        Me.Text97.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text97.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text97.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text99
        '
        Me.Text99 = New Stimulsoft.Report.Components.StiText
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.99, 0.12, 0.18, 0.17)
        Me.Text99.Guid = "c815ea288d9e4857af8184a8f1582b03"
        Me.Text99.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text99.Name = "Text99"
        AddHandler Me.Text99.GetValue, AddressOf Me.Text99__GetValue
        Me.Text99.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text99.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text99.Interaction = Nothing
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text101
        '
        Me.Text101 = New Stimulsoft.Report.Components.StiText
        Me.Text101.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.99, 0.46, 0.18, 0.17)
        Me.Text101.Guid = "74115dfa460143c8872a8ba8fbdd87ba"
        Me.Text101.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text101.Name = "Text101"
        AddHandler Me.Text101.GetValue, AddressOf Me.Text101__GetValue
        Me.Text101.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text101.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text101.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text101.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text101.Interaction = Nothing
        Me.Text101.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text101.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text101.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text103
        '
        Me.Text103 = New Stimulsoft.Report.Components.StiText
        Me.Text103.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.37, 0.12, 0.27, 0.17)
        Me.Text103.Guid = "ff46fc2f794044a29298490cf03a7096"
        Me.Text103.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text103.Name = "Text103"
        AddHandler Me.Text103.GetValue, AddressOf Me.Text103__GetValue
        Me.Text103.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text103.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text103.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text103.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text103.Interaction = Nothing
        Me.Text103.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text103.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text103.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text105
        '
        Me.Text105 = New Stimulsoft.Report.Components.StiText
        Me.Text105.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.37, 0.46, 0.27, 0.19)
        Me.Text105.Guid = "880d26ff1bf641319f87a0bda6dbdd4e"
        Me.Text105.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text105.Name = "Text105"
        AddHandler Me.Text105.GetValue, AddressOf Me.Text105__GetValue
        Me.Text105.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text105.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text105.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text105.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text105.Interaction = Nothing
        Me.Text105.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text105.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text105.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text107
        '
        Me.Text107 = New Stimulsoft.Report.Components.StiText
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 0.12, 0.18, 0.17)
        Me.Text107.Guid = "65e2a819fdf54dd483ac32d6a38a9065"
        Me.Text107.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text107.Name = "Text107"
        AddHandler Me.Text107.GetValue, AddressOf Me.Text107__GetValue
        Me.Text107.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text107.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text107.Interaction = Nothing
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 0.46, 0.18, 0.17)
        Me.Text109.Guid = "9f5e4212cdf24b62bbc301d105457f0e"
        Me.Text109.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text109.Name = "Text109"
        AddHandler Me.Text109.GetValue, AddressOf Me.Text109__GetValue
        Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text109.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.16, 0.12, 0.27, 0.17)
        Me.Text111.Guid = "4cb3621920d3432ca0814d41b0c42440"
        Me.Text111.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text111.Name = "Text111"
        AddHandler Me.Text111.GetValue, AddressOf Me.Text111__GetValue
        Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text111.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text113
        '
        Me.Text113 = New Stimulsoft.Report.Components.StiText
        Me.Text113.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.16, 0.46, 0.27, 0.19)
        Me.Text113.Guid = "c0eb79583f9a4f9393bfcdc7ca7ea628"
        Me.Text113.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text113.Name = "Text113"
        AddHandler Me.Text113.GetValue, AddressOf Me.Text113__GetValue
        Me.Text113.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text113.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text113.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text113.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text113.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text113.Interaction = Nothing
        Me.Text113.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text113.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text113.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text137
        '
        Me.Text137 = New Stimulsoft.Report.Components.StiText
        Me.Text137.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.12, 0.22, 0.17)
        Me.Text137.Guid = "7ca21f42914749c3baf28df8fcbd7771"
        Me.Text137.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text137.Name = "Text137"
        AddHandler Me.Text137.GetValue, AddressOf Me.Text137__GetValue
        Me.Text137.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text137.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text137.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text137.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text137.Interaction = Nothing
        Me.Text137.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text137.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text137.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text140
        '
        Me.Text140 = New Stimulsoft.Report.Components.StiText
        Me.Text140.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.46, 0.22, 0.19)
        Me.Text140.Guid = "b76bcd6a4be744528f240a3e0c9ea263"
        Me.Text140.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text140.Name = "Text140"
        AddHandler Me.Text140.GetValue, AddressOf Me.Text140__GetValue
        Me.Text140.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text140.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text140.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text140.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text140.Interaction = Nothing
        Me.Text140.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text140.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text140.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 0.12, 0.18, 0.17)
        Me.Text13.Guid = "e0db48f1ffa9462e9793fb5078079b08"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, AddressOf Me.Text13__GetValue
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text13.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text51
        '
        Me.Text51 = New Stimulsoft.Report.Components.StiText
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 0.46, 0.18, 0.17)
        Me.Text51.Guid = "7106d687a7b84ac9b1373ea5b394b035"
        Me.Text51.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, AddressOf Me.Text51__GetValue
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text51.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.29, 0.12, 0.23, 0.17)
        Me.Text14.Guid = "2a4e43125f104c80be60a758417a8e6a"
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, AddressOf Me.Text14__GetValue
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text14.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.29, 0.46, 0.23, 0.19)
        Me.Text16.Guid = "e4afa5d03fcc4a7b97734d16a05dfc64"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, AddressOf Me.Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.69, 0.12, 0.23, 0.17)
        Me.Text18.Guid = "65eb8d434ed24156853b4c646e0321e3"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text18.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text23
        '
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.69, 0.46, 0.23, 0.19)
        Me.Text23.Guid = "c68397c0401f4232be989a763bd30d7c"
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text23.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text26
        '
        Me.Text26 = New Stimulsoft.Report.Components.StiText
        Me.Text26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.09, 0.11, 0.23, 0.18)
        Me.Text26.Guid = "0fa02289702e4fc88ba8a2c6ca9b8304"
        Me.Text26.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text26.Name = "Text26"
        AddHandler Me.Text26.GetValue, AddressOf Me.Text26__GetValue
        Me.Text26.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text26.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text26.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text26.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text26.Interaction = Nothing
        Me.Text26.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text26.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text26.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text30
        '
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.09, 0.45, 0.23, 0.19)
        Me.Text30.Guid = "0db3346ba6194e31b34d80ce9aa76459"
        Me.Text30.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, AddressOf Me.Text30__GetValue
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text30.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.49, 0.12, 0.18, 0.17)
        Me.Text33.Guid = "2e00b2fd686241ba8cc31f52e6f84d95"
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Me.Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text33.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.49, 0.46, 0.18, 0.17)
        Me.Text36.Guid = "60cf81d952e64f66976fb26ee0e6e619"
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, AddressOf Me.Text36__GetValue
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text36.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text142
        '
        Me.Text142 = New Stimulsoft.Report.Components.StiText
        Me.Text142.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.83, 0.12, 0.22, 0.18)
        Me.Text142.Guid = "dfef90ab1f694e5993fc004ecb624c2c"
        Me.Text142.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text142.Name = "Text142"
        AddHandler Me.Text142.GetValue, AddressOf Me.Text142__GetValue
        Me.Text142.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text142.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text142.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text142.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text142.Interaction = Nothing
        Me.Text142.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text142.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text142.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.71, 0.29, 0.5, 0.17)
        Me.Text86.Guid = "2cc2b778fabb48c597d0836ff998974f"
        Me.Text86.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, AddressOf Me.Text86__GetValue
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text86.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text86.Interaction = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 0.62, 0.5, 0.17)
        Me.Text15.Guid = "e18cd636faf04d509ae5d5d64b05e887"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, AddressOf Me.Text15__GetValue
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text15.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.CanGrow = True
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.77, -0.03, 6.34, 0.19)
        Me.Text9.Guid = "0808eada3d7a47aeb0301e5d12974023"
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, AddressOf Me.Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text9.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text35
        '
        Me.Text35 = New Stimulsoft.Report.Components.StiText
        Me.Text35.CanGrow = True
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.72, 0.43, 1.01, 0.2)
        Me.Text35.Guid = "29be42f179eb438683a5dfa706f482f0"
        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, AddressOf Me.Text35__GetValue
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.02, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "41679477599b4903b65bb60d68a12147"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 0.11, 0, 0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 0.79, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.01, 0, 0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.79, 0.1, 0, 0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "56180ddeafe64b92aef5ba637f4b1a22"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.8, 0.79, 0, 0)
        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"
        Me.EndPointPrimitive36.ReferenceToGuid = "56180ddeafe64b92aef5ba637f4b1a22"
        Me.EndPointPrimitive36.Guid = Nothing
        Me.EndPointPrimitive36.Interaction = Nothing
        '
        'StartPointPrimitive39
        '
        Me.StartPointPrimitive39 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.15, 0.01, 0, 0)
        Me.StartPointPrimitive39.Name = "StartPointPrimitive39"
        Me.StartPointPrimitive39.ReferenceToGuid = "3fd1283839a345a0a0f5327ed12c16cf"
        Me.StartPointPrimitive39.Guid = Nothing
        Me.StartPointPrimitive39.Interaction = Nothing
        '
        'EndPointPrimitive39
        '
        Me.EndPointPrimitive39 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.15, 0.42, 0, 0)
        Me.EndPointPrimitive39.Name = "EndPointPrimitive39"
        Me.EndPointPrimitive39.ReferenceToGuid = "3fd1283839a345a0a0f5327ed12c16cf"
        Me.EndPointPrimitive39.Guid = Nothing
        Me.EndPointPrimitive39.Interaction = Nothing
        '
        'StartPointPrimitive40
        '
        Me.StartPointPrimitive40 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.32, 0.2, 0, 0)
        Me.StartPointPrimitive40.Name = "StartPointPrimitive40"
        Me.StartPointPrimitive40.ReferenceToGuid = "381bf7f14ce04ed78e29151953d692ea"
        Me.StartPointPrimitive40.Guid = Nothing
        Me.StartPointPrimitive40.Interaction = Nothing
        '
        'EndPointPrimitive40
        '
        Me.EndPointPrimitive40 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.32, 0.42, 0, 0)
        Me.EndPointPrimitive40.Name = "EndPointPrimitive40"
        Me.EndPointPrimitive40.ReferenceToGuid = "381bf7f14ce04ed78e29151953d692ea"
        Me.EndPointPrimitive40.Guid = Nothing
        Me.EndPointPrimitive40.Interaction = Nothing
        '
        'StartPointPrimitive41
        '
        Me.StartPointPrimitive41 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.79, 0.2, 0, 0)
        Me.StartPointPrimitive41.Name = "StartPointPrimitive41"
        Me.StartPointPrimitive41.ReferenceToGuid = "e48abdfd386f4348bbfea7e6e64ac755"
        Me.StartPointPrimitive41.Guid = Nothing
        Me.StartPointPrimitive41.Interaction = Nothing
        '
        'EndPointPrimitive41
        '
        Me.EndPointPrimitive41 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.79, 0.42, 0, 0)
        Me.EndPointPrimitive41.Name = "EndPointPrimitive41"
        Me.EndPointPrimitive41.ReferenceToGuid = "e48abdfd386f4348bbfea7e6e64ac755"
        Me.EndPointPrimitive41.Guid = Nothing
        Me.EndPointPrimitive41.Interaction = Nothing
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.1, 6.35, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Guid = Nothing
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.1, 0.2, 1.05, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "ebaaedc531f746e9a33cb17725752411"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.97, 0.2, 0, 0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "b0a0fe630ca04f3d939d18748d0a592f"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.97, 0.42, 0, 0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "b0a0fe630ca04f3d939d18748d0a592f"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive42
        '
        Me.StartPointPrimitive42 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.6, 0.2, 0, 0)
        Me.StartPointPrimitive42.Name = "StartPointPrimitive42"
        Me.StartPointPrimitive42.ReferenceToGuid = "d588a510f2084a6d883642be97a2d32f"
        Me.StartPointPrimitive42.Guid = Nothing
        Me.StartPointPrimitive42.Interaction = Nothing
        '
        'EndPointPrimitive42
        '
        Me.EndPointPrimitive42 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.6, 0.42, 0, 0)
        Me.EndPointPrimitive42.Name = "EndPointPrimitive42"
        Me.EndPointPrimitive42.ReferenceToGuid = "d588a510f2084a6d883642be97a2d32f"
        Me.EndPointPrimitive42.Guid = Nothing
        Me.EndPointPrimitive42.Interaction = Nothing
        '
        'StartPointPrimitive45
        '
        Me.StartPointPrimitive45 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.4, 0.2, 0, 0)
        Me.StartPointPrimitive45.Name = "StartPointPrimitive45"
        Me.StartPointPrimitive45.ReferenceToGuid = "ab72224be69140cc9db350d567fc98bc"
        Me.StartPointPrimitive45.Guid = Nothing
        Me.StartPointPrimitive45.Interaction = Nothing
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.4, 0.42, 0, 0)
        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"
        Me.EndPointPrimitive45.ReferenceToGuid = "ab72224be69140cc9db350d567fc98bc"
        Me.EndPointPrimitive45.Guid = Nothing
        Me.EndPointPrimitive45.Interaction = Nothing
        '
        'StartPointPrimitive46
        '
        Me.StartPointPrimitive46 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.81, 0.2, 0, 0)
        Me.StartPointPrimitive46.Name = "StartPointPrimitive46"
        Me.StartPointPrimitive46.ReferenceToGuid = "19bdd9a15ca14c99826cbf970b009ab9"
        Me.StartPointPrimitive46.Guid = Nothing
        Me.StartPointPrimitive46.Interaction = Nothing
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.81, 0.42, 0, 0)
        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"
        Me.EndPointPrimitive46.ReferenceToGuid = "19bdd9a15ca14c99826cbf970b009ab9"
        Me.EndPointPrimitive46.Guid = Nothing
        Me.EndPointPrimitive46.Interaction = Nothing
        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.22, 0.2, 0, 0)
        Me.StartPointPrimitive47.Name = "StartPointPrimitive47"
        Me.StartPointPrimitive47.ReferenceToGuid = "afadcc615a064f4ab07575dfc08023ac"
        Me.StartPointPrimitive47.Guid = Nothing
        Me.StartPointPrimitive47.Interaction = Nothing
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.22, 0.42, 0, 0)
        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"
        Me.EndPointPrimitive47.ReferenceToGuid = "afadcc615a064f4ab07575dfc08023ac"
        Me.EndPointPrimitive47.Guid = Nothing
        Me.EndPointPrimitive47.Interaction = Nothing
        '
        'StartPointPrimitive48
        '
        Me.StartPointPrimitive48 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.01, 0.2, 0, 0)
        Me.StartPointPrimitive48.Name = "StartPointPrimitive48"
        Me.StartPointPrimitive48.ReferenceToGuid = "9ccd6f4b9739488fbf3306c79d884d57"
        Me.StartPointPrimitive48.Guid = Nothing
        Me.StartPointPrimitive48.Interaction = Nothing
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.01, 0.42, 0, 0)
        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"
        Me.EndPointPrimitive48.ReferenceToGuid = "9ccd6f4b9739488fbf3306c79d884d57"
        Me.EndPointPrimitive48.Guid = Nothing
        Me.EndPointPrimitive48.Interaction = Nothing
        '
        'StartPointPrimitive35
        '
        Me.StartPointPrimitive35 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.54, 0.2, 0, 0)
        Me.StartPointPrimitive35.Name = "StartPointPrimitive35"
        Me.StartPointPrimitive35.ReferenceToGuid = "a1c6ff2978114cc59590ea7d04a1b925"
        Me.StartPointPrimitive35.Guid = Nothing
        Me.StartPointPrimitive35.Interaction = Nothing
        '
        'EndPointPrimitive35
        '
        Me.EndPointPrimitive35 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.54, 0.42, 0, 0)
        Me.EndPointPrimitive35.Name = "EndPointPrimitive35"
        Me.EndPointPrimitive35.ReferenceToGuid = "a1c6ff2978114cc59590ea7d04a1b925"
        Me.EndPointPrimitive35.Guid = Nothing
        Me.EndPointPrimitive35.Interaction = Nothing
        '
        'StartPointPrimitive37
        '
        Me.StartPointPrimitive37 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.47, 0.01, 0, 0)
        Me.StartPointPrimitive37.Name = "StartPointPrimitive37"
        Me.StartPointPrimitive37.ReferenceToGuid = "38d309eca82e4b7ebb184d95f4c82367"
        Me.StartPointPrimitive37.Guid = Nothing
        Me.StartPointPrimitive37.Interaction = Nothing
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.47, 0.42, 0, 0)
        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"
        Me.EndPointPrimitive37.ReferenceToGuid = "38d309eca82e4b7ebb184d95f4c82367"
        Me.EndPointPrimitive37.Guid = Nothing
        Me.EndPointPrimitive37.Interaction = Nothing
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.47, 0.2, 2.08, 0.01)
        Me.HorizontalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive5.Guid = "5a6f470915854928b912c7115ae7b5ac"
        Me.HorizontalLinePrimitive5.Name = "HorizontalLinePrimitive5"
        Me.HorizontalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive5.Interaction = Nothing
        Me.HorizontalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive43
        '
        Me.StartPointPrimitive43 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.85, 0.2, 0, 0)
        Me.StartPointPrimitive43.Name = "StartPointPrimitive43"
        Me.StartPointPrimitive43.ReferenceToGuid = "a6fffa24f98148d1a867d7098061f18d"
        Me.StartPointPrimitive43.Guid = Nothing
        Me.StartPointPrimitive43.Interaction = Nothing
        '
        'EndPointPrimitive43
        '
        Me.EndPointPrimitive43 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.85, 0.42, 0, 0)
        Me.EndPointPrimitive43.Name = "EndPointPrimitive43"

        Me.InitializeComponent3()

    End Sub

End Class
