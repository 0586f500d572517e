Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'Text95
        '
        Me.Text95 = New Stimulsoft.Report.Components.StiText()
        Me.Text95.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.36, 1.21, 2.2, 0.16)
        Me.Text95.Guid = "a3c71dee022947988d89d0640cdcf9a0"
        Me.Text95.Name = "Text95"
        AddHandler Me.Text95.GetValue, AddressOf Me.Text95__GetValue
        Me.Text95.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text95.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text95.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text95.Interaction = Nothing
        Me.Text95.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text95.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text95.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text96
        '
        Me.Text96 = New Stimulsoft.Report.Components.StiText()
        Me.Text96.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.36, 1.36, 2.19, 0.33)
        Me.Text96.Guid = "78f63472b88449808292c48ee1627c78"
        Me.Text96.Name = "Text96"
        AddHandler Me.Text96.GetValue, AddressOf Me.Text96__GetValue
        Me.Text96.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text96.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text96.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text96.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text96.Interaction = Nothing
        Me.Text96.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text96.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text96.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text97
        '
        Me.Text97 = New Stimulsoft.Report.Components.StiText()
        Me.Text97.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.35, 1.31, 1.04, 0.18)
        Me.Text97.Guid = "f8cf139c800c44b8bdf3d73129b5d45a"
        Me.Text97.Name = "Text97"
        AddHandler Me.Text97.GetValue, AddressOf Me.Text97__GetValue
        Me.Text97.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text97.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text97.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text97.Interaction = Nothing
        Me.Text97.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text97.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text97.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text115
        '
        Me.Text115 = New Stimulsoft.Report.Components.StiText()
        Me.Text115.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.59, 1.83, 0.62, 0.2)
        Me.Text115.Guid = "825c8f82175945c6913085ae01a53a21"
        Me.Text115.Name = "Text115"
        AddHandler Me.Text115.GetValue, AddressOf Me.Text115__GetValue
        Me.Text115.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text115.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text115.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text115.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text115.Interaction = Nothing
        Me.Text115.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text115.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text115.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text116
        '
        Me.Text116 = New Stimulsoft.Report.Components.StiText()
        Me.Text116.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.2, 1.83, 0.35, 0.16)
        Me.Text116.Guid = "14da6469f938491fbbaf73eb75672b00"
        Me.Text116.Name = "Text116"
        AddHandler Me.Text116.GetValue, AddressOf Me.Text116__GetValue
        Me.Text116.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text116.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text116.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text116.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text116.Interaction = Nothing
        Me.Text116.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text116.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text116.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'txtInfcontr
        '
        Me.txtInfcontr = New Stimulsoft.Report.Components.StiText()
        Me.txtInfcontr.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.48, 1.54, 1.99, 0.16)
        Me.txtInfcontr.Guid = "af3e83fa9cff499788abd04d35ac5165"
        Me.txtInfcontr.Name = "txtInfcontr"
        AddHandler Me.txtInfcontr.GetValue, AddressOf Me.txtInfcontr__GetValue
        Me.txtInfcontr.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.txtInfcontr.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtInfcontr.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtInfcontr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfcontr.Interaction = Nothing
        Me.txtInfcontr.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtInfcontr.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtInfcontr.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text125
        '
        Me.Text125 = New Stimulsoft.Report.Components.StiText()
        Me.Text125.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.34, 0.95, 1.07, 0.2)
        Me.Text125.Guid = "c5282238bfd6400592a948bf9b992fb9"
        Me.Text125.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text125.Name = "Text125"
        AddHandler Me.Text125.GetValue, AddressOf Me.Text125__GetValue
        Me.Text125.Type = CType(3, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text125.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text125.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text125.Interaction = Nothing
        Me.Text125.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text125.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text125.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text126
        '
        Me.Text126 = New Stimulsoft.Report.Components.StiText()
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 1.58, 0.41, 0.2)
        AddHandler Me.Text126.BeforePrint, AddressOf Me.Text126_Conditions
        Me.Text126.Guid = "e24666a22768401c8789bd8373c5cea2"
        Me.Text126.Name = "Text126"
        AddHandler Me.Text126.GetValue, AddressOf Me.Text126__GetValue
        Me.Text126.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text126.Interaction = Nothing
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text127
        '
        Me.Text127 = New Stimulsoft.Report.Components.StiText()
        Me.Text127.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 1.45, 2.58, 0.2)
        AddHandler Me.Text127.BeforePrint, AddressOf Me.Text127_Conditions
        Me.Text127.Guid = "fe864d0612b241a1a4c96be45fe96194"
        Me.Text127.Name = "Text127"
        AddHandler Me.Text127.GetValue, AddressOf Me.Text127__GetValue
        Me.Text127.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text127.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text127.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text127.Interaction = Nothing
        Me.Text127.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text127.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text127.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text128
        '
        Me.Text128 = New Stimulsoft.Report.Components.StiText()
        Me.Text128.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 1.59, 2.2, 0.2)
        AddHandler Me.Text128.BeforePrint, AddressOf Me.Text128_Conditions
        Me.Text128.Guid = "1bd0a021b88442b3866893ad2cf6dfd3"
        Me.Text128.Name = "Text128"
        AddHandler Me.Text128.GetValue, AddressOf Me.Text128__GetValue
        Me.Text128.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text128.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text128.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text128.Interaction = Nothing
        Me.Text128.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text128.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text128.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text145
        '
        Me.Text145 = New Stimulsoft.Report.Components.StiText()
        Me.Text145.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 1.73, 2.43, 0.2)
        AddHandler Me.Text145.BeforePrint, AddressOf Me.Text145_Conditions
        Me.Text145.Guid = "224a7dfdaa294f549b26c6d46f9e2d8f"
        Me.Text145.Name = "Text145"
        AddHandler Me.Text145.GetValue, AddressOf Me.Text145__GetValue
        Me.Text145.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text145.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text145.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text145.Interaction = Nothing
        Me.Text145.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text145.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text145.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text146
        '
        Me.Text146 = New Stimulsoft.Report.Components.StiText()
        Me.Text146.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.62, 1.73, 0.4, 0.2)
        AddHandler Me.Text146.BeforePrint, AddressOf Me.Text146_Conditions
        Me.Text146.Guid = "dd651526c1984cf1974b0eda8698bd66"
        Me.Text146.Name = "Text146"
        AddHandler Me.Text146.GetValue, AddressOf Me.Text146__GetValue
        Me.Text146.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text146.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text146.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text146.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text146.Interaction = Nothing
        Me.Text146.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text146.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text146.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text148
        '
        Me.Text148 = New Stimulsoft.Report.Components.StiText()
        Me.Text148.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.0, 1.73, 2.25, 0.2)
        AddHandler Me.Text148.BeforePrint, AddressOf Me.Text148_Conditions
        Me.Text148.Guid = "449e3184014a43aa80b4819419ef7d4b"
        Me.Text148.Name = "Text148"
        AddHandler Me.Text148.GetValue, AddressOf Me.Text148__GetValue
        Me.Text148.Type = CType(3, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text148.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text148.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text148.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text148.Interaction = Nothing
        Me.Text148.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text148.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text148.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text150
        '
        Me.Text150 = New Stimulsoft.Report.Components.StiText()
        Me.Text150.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 1.87, 2.37, 0.2)
        AddHandler Me.Text150.BeforePrint, AddressOf Me.Text150_Conditions
        Me.Text150.Guid = "20f243f9f80c418c800a29a011b42839"
        Me.Text150.Name = "Text150"
        AddHandler Me.Text150.GetValue, AddressOf Me.Text150__GetValue
        Me.Text150.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text150.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text150.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text150.Interaction = Nothing
        Me.Text150.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text150.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text150.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text151
        '
        Me.Text151 = New Stimulsoft.Report.Components.StiText()
        Me.Text151.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.62, 1.87, 0.4, 0.2)
        AddHandler Me.Text151.BeforePrint, AddressOf Me.Text151_Conditions
        Me.Text151.Guid = "eef449fd6416437c83a7c596c38dba54"
        Me.Text151.Name = "Text151"
        AddHandler Me.Text151.GetValue, AddressOf Me.Text151__GetValue
        Me.Text151.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text151.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text151.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text151.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text151.Interaction = Nothing
        Me.Text151.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text151.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text151.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text152
        '
        Me.Text152 = New Stimulsoft.Report.Components.StiText()
        Me.Text152.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.0, 1.87, 2.26, 0.2)
        AddHandler Me.Text152.BeforePrint, AddressOf Me.Text152_Conditions
        Me.Text152.Guid = "595322b89af444b297253f4256781000"
        Me.Text152.Name = "Text152"
        AddHandler Me.Text152.GetValue, AddressOf Me.Text152__GetValue
        Me.Text152.Type = CType(3, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text152.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text152.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text152.Interaction = Nothing
        Me.Text152.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text152.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text152.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText()
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.83, 0.72, 1.85, 0.2)
        Me.Text8.Guid = "0414f7550390486192e597ecaa37c8b3"
        Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, AddressOf Me.Text8__GetValue
        Me.Text8.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel4
        '
        Me.Panel4 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 1.63, 2.21, 0.2)
        AddHandler Me.Panel4.BeforePrint, AddressOf Me.Panel4_Conditions
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text154
        '
        Me.Text154 = New Stimulsoft.Report.Components.StiText()
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.05, 1.14, 0.16)
        AddHandler Me.Text154.BeforePrint, AddressOf Me.Text154_Conditions
        Me.Text154.Guid = "a687f5233d33492680ab5a759ca48645"
        Me.Text154.Name = "Text154"
        AddHandler Me.Text154.GetValue, AddressOf Me.Text154__GetValue
        Me.Text154.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.All), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text154.Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text88
        '
        Me.Text88 = New Stimulsoft.Report.Components.StiText()
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 0.19, 0.32, 0.17)
        AddHandler Me.Text88.BeforePrint, AddressOf Me.Text88_Conditions
        Me.Text88.Guid = "d574429946094781a2ae5cc6c91a1630"
        Me.Text88.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text88.Name = "Text88"
        AddHandler Me.Text88.GetValue, AddressOf Me.Text88__GetValue
        Me.Text88.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text88.Interaction = Nothing
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, False, False, " ")
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Panel4.Guid = Nothing
        Me.Panel4.Interaction = Nothing
        '
        'Text77
        '
        Me.Text77 = New Stimulsoft.Report.Components.StiText()
        Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.93, 1.47, 1.73, 0.2)
        AddHandler Me.Text77.BeforePrint, AddressOf Me.Text77_Conditions
        Me.Text77.Guid = "07934dc331a44962b599b74920e14d1e"
        Me.Text77.Name = "Text77"
        AddHandler Me.Text77.GetValue, AddressOf Me.Text77__GetValue
        Me.Text77.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text77.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text77.Interaction = Nothing
        Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text162
        '
        Me.Text162 = New Stimulsoft.Report.Components.StiText()
        Me.Text162.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.23, 0.85, 0.51, 0.16)
        Me.Text162.Guid = "9464048cdb3c4295b0374f8a296fec02"
        Me.Text162.Name = "Text162"
        AddHandler Me.Text162.GetValue, AddressOf Me.Text162__GetValue
        Me.Text162.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text162.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text162.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text162.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text162.Interaction = Nothing
        Me.Text162.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text162.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text162.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text163
        '
        Me.Text163 = New Stimulsoft.Report.Components.StiText()
        Me.Text163.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.74, 0.84, 2.16, 0.18)
        Me.Text163.Guid = "22569ab0d5c24471af279cf2d2baf7c8"
        Me.Text163.Name = "Text163"
        AddHandler Me.Text163.GetValue, AddressOf Me.Text163__GetValue
        Me.Text163.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text163.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text163.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text163.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text163.Interaction = Nothing
        Me.Text163.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text163.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text163.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'txtPcLuc
        '
        Me.txtPcLuc = New Stimulsoft.Report.Components.StiText()
        Me.txtPcLuc.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.3, 0.17, 2.45, 0.13)
        Me.txtPcLuc.Guid = "c2fa12b5073b4b4ab322c7d5d9771a1a"
        Me.txtPcLuc.Name = "txtPcLuc"
        AddHandler Me.txtPcLuc.GetValue, AddressOf Me.txtPcLuc__GetValue
        Me.txtPcLuc.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.txtPcLuc.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtPcLuc.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtPcLuc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPcLuc.Interaction = Nothing
        Me.txtPcLuc.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtPcLuc.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtPcLuc.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 2.35, 7.39, 0.01)
        Me.HorizontalLine8.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLine8.Guid = "f132f4702b5a45549e386c108beb892d"
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine8.Interaction = Nothing
        Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 1.75, 0, 0)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.34, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.34, 0, 0)
        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"
        Me.EndPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.EndPointPrimitive36.Guid = Nothing
        Me.EndPointPrimitive36.Interaction = Nothing
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.34, 0, 0)
        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"
        Me.EndPointPrimitive37.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.EndPointPrimitive37.Guid = Nothing
        Me.EndPointPrimitive37.Interaction = Nothing
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.34, 0, 0)
        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"
        Me.EndPointPrimitive45.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.EndPointPrimitive45.Guid = Nothing
        Me.EndPointPrimitive45.Interaction = Nothing
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.34, 0, 0)
        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"
        Me.EndPointPrimitive46.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.EndPointPrimitive46.Guid = Nothing
        Me.EndPointPrimitive46.Interaction = Nothing
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.34, 0, 0)
        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"
        Me.EndPointPrimitive47.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.EndPointPrimitive47.Guid = Nothing
        Me.EndPointPrimitive47.Interaction = Nothing
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.0, 0.34, 0, 0)
        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"
        Me.EndPointPrimitive48.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.EndPointPrimitive48.Guid = Nothing
        Me.EndPointPrimitive48.Interaction = Nothing
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.34, 0, 0)
        Me.EndPointPrimitive49.Name = "EndPointPrimitive49"
        Me.EndPointPrimitive49.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.EndPointPrimitive49.Guid = Nothing
        Me.EndPointPrimitive49.Interaction = Nothing
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.34, 0, 0)
        Me.EndPointPrimitive50.Name = "EndPointPrimitive50"
        Me.EndPointPrimitive50.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.EndPointPrimitive50.Guid = Nothing
        Me.EndPointPrimitive50.Interaction = Nothing
        '
        'HorizontalLine15
        '
        Me.HorizontalLine15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 2.02, 7.39, 0.01)
        Me.HorizontalLine15.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLine15.Guid = "f76607841a6247a8987cda60aa85f464"
        Me.HorizontalLine15.Name = "HorizontalLine15"
        Me.HorizontalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine15.Interaction = Nothing
        Me.HorizontalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.61, 2.22, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "6abf40bd08684660800e0c38ac90e0cc"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.95, 1.77, 0.01)
        Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
        Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive4.Guid = Nothing
        Me.HorizontalLinePrimitive4.Interaction = Nothing
        Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 0.95, 0, 0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "b06fa3334bb940709de930b6c4b17d71"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.91, 1.65, 0, 0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "b06fa3334bb940709de930b6c4b17d71"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.67, 0.96, 0, 0)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "e9e1db5a03c6413a9f315d070e1ba520"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.67, 1.65, 0, 0)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "e9e1db5a03c6413a9f315d070e1ba520"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 1.65, 1.77, 0.01)
        Me.HorizontalLinePrimitive5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLinePrimitive5.Name = "HorizontalLinePrimitive5"
        Me.HorizontalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive5.Guid = Nothing
        Me.HorizontalLinePrimitive5.Interaction = Nothing
        Me.HorizontalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive33
        '
        Me.StartPointPrimitive33 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 0.03, 0, 0)
        Me.StartPointPrimitive33.Name = "StartPointPrimitive33"
        Me.StartPointPrimitive33.ReferenceToGuid = "b0f435f2878f4b63b4438ddb5c61f348"
        Me.StartPointPrimitive33.Guid = Nothing
        Me.StartPointPrimitive33.Interaction = Nothing
        '
        'StartPointPrimitive34
        '
        Me.StartPointPrimitive34 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 0.03, 0, 0)
        Me.StartPointPrimitive34.Name = "StartPointPrimitive34"
        Me.StartPointPrimitive34.ReferenceToGuid = "775d119e1e4d40789eb7a081919da238"
        Me.StartPointPrimitive34.Guid = Nothing
        Me.StartPointPrimitive34.Interaction = Nothing
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 1.83, 0, 0)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "775d119e1e4d40789eb7a081919da238"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        '
        'HorizontalLinePrimitive13
        '
        Me.HorizontalLinePrimitive13 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 0.03, 7.39, 0.01)
        Me.HorizontalLinePrimitive13.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLinePrimitive13.Name = "HorizontalLinePrimitive13"
        Me.HorizontalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive13.Guid = Nothing
        Me.HorizontalLinePrimitive13.Interaction = Nothing
        Me.HorizontalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.75, 2.02, 0, 0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "33e1dccb93db4db2af56221f92dd87af"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 2.02, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "a2a573d7ddc64c0e9ef92c765a2d2d33"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.43, 2.02, 0, 0)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 2.01, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "b0f435f2878f4b63b4438ddb5c61f348"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 2.0, 0, 0)
        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"
        Me.StartPointPrimitive32.ReferenceToGuid = "75a65f89bbda4b61912155e6d26bcd4c"
        Me.StartPointPrimitive32.Guid = Nothing
        Me.StartPointPrimitive32.Interaction = Nothing
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Interaction = Nothing
        AddHandler Me.GroupHeader1.BeforePrint, AddressOf Me.GroupHeader1_BeforePrint
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4.76, 7.79, 0.2)
        AddHandler Me.Data1.BeforePrint, AddressOf Me.Data1_Conditions
        Me.Data1.DataRelationName = "rel_fc_data"
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "POZ"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, -0.01, 0.68, 0.2)
        AddHandler Me.Text18.BeforePrint, AddressOf Me.Text18_Conditions
        Me.Text18.Guid = "f0a1c73534d44af08020d8d39d2c0c38"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 3, ",", 3, False, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text47
        '
        Me.Text47 = New Stimulsoft.Report.Components.StiText()
        Me.Text47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 0.0, 0.94, 0.2)
        AddHandler Me.Text47.BeforePrint, AddressOf Me.Text47_Conditions
        Me.Text47.Guid = "417f68067b8e423bbfc5acddc96778c0"
        Me.Text47.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text47.Name = "Text47"
        AddHandler Me.Text47.GetValue, AddressOf Me.Text47__GetValue
        Me.Text47.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text47.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text47.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text47.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text47.Interaction = Nothing
        Me.Text47.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text47.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text47.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text47.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text60
        '
        Me.Text60 = New Stimulsoft.Report.Components.StiText()
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, -0.01, 0.79, 0.2)
        AddHandler Me.Text60.BeforePrint, AddressOf Me.Text60_Conditions
        Me.Text60.Guid = "2577ba29342343649199be242fee0133"
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, AddressOf Me.Text60__GetValue
        Me.Text60.Type = CType(3, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiCustomFormatService("{wFormatPretFtva}")
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text62
        '
        Me.Text62 = New Stimulsoft.Report.Components.StiText()
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.82, 0.01, 0.44, 0.2)
        AddHandler Me.Text62.BeforePrint, AddressOf Me.Text62_Conditions
        Me.Text62.Guid = "b133060c35ed440a804a4297be8cbbd2"
        Me.Text62.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, AddressOf Me.Text62__GetValue
        Me.Text62.Type = CType(3, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text62.Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.CanGrow = True
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.45, 0.01, 3.37, 0.2)
        AddHandler Me.Text12.BeforePrint, AddressOf Me.Text12_Conditions
        Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, AddressOf Me.Text12__GetValue
        Me.Text12.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text12.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText()
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.01, 0.22, 0.2)
        AddHandler Me.Text61.BeforePrint, AddressOf Me.Text61_Conditions
        Me.Text61.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, AddressOf Me.Text61__GetValue
        Me.Text61.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text61.Guid = Nothing
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 0.0, 0.67, 0.2)
        AddHandler Me.Text45.BeforePrint, AddressOf Me.Text45_Conditions
        Me.Text45.Guid = "71cfb135131e45eea02a341a04cb1b98"
        Me.Text45.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, AddressOf Me.Text45__GetValue
        Me.Text45.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text132
        '
        Me.Text132 = New Stimulsoft.Report.Components.StiText()
        Me.Text132.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.75, 0.0, 0.55, 0.22)
        AddHandler Me.Text132.BeforePrint, AddressOf Me.Text132_Conditions
        Me.Text132.Guid = "d8dd7bae07dc4014ae1db2a82b4947aa"
        Me.Text132.Name = "Text132"
        AddHandler Me.Text132.GetValue, AddressOf Me.Text132__GetValue
        Me.Text132.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text132.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text132.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text132.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text132.Interaction = Nothing
        Me.Text132.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text132.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text132.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter1.CanShrink = True
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.26, 7.79, 3.65)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 1.75, 7.56, 1.92)
        AddHandler Me.Panel1.BeforePrint, AddressOf Me.Panel1_Conditions
        Me.Panel1.Guid = "76bea801344a431786c0ce82d3190dd5"
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Image2
        '
        Me.Image2 = New Stimulsoft.Report.Components.StiImage()
        Me.Image2.AspectRatio = True
        Me.Image2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.73, 0.1, 1.03, 0.67)
        Me.Image2.Guid = "5e0dcab8b5154a86b14ae4293ec92ef2"
        Me.Image2.HorAlignment = Stimulsoft.Base.Drawing.StiHorAlignment.Center
        AddHandler Me.Image2.GetImageData, AddressOf Me.Image2__GetImageData
        Me.Image2.Name = "Image2"
        Me.Image2.Stretch = True
        Me.Image2.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Image2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Image2.Image = Nothing
        Me.Image2.Interaction = Nothing
        '
        'Text119
        '
        Me.Text119 = New Stimulsoft.Report.Components.StiText()
        Me.Text119.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.27, 0.64, 0.2)
        Me.Text119.Guid = "9f93dfdb3a064135b1847cc6832ede08"
        Me.Text119.Name = "Text119"
        AddHandler Me.Text119.GetValue, AddressOf Me.Text119__GetValue
        Me.Text119.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text119.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text119.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text119.Interaction = Nothing
        Me.Text119.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text119.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text119.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text120
        '
        Me.Text120 = New Stimulsoft.Report.Components.StiText()
        Me.Text120.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.7, 0.25, 2.44, 0.21)
        Me.Text120.Guid = "6393b783f68e4def9483afc6e6d0c08a"
        Me.Text120.Name = "Text120"
        AddHandler Me.Text120.GetValue, AddressOf Me.Text120__GetValue
        Me.Text120.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text120.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text120.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Text120.Interaction = Nothing
        Me.Text120.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text120.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text120.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText()
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.76, 0.48, 0.2)
        Me.Text129.Guid = "37e9b0bd15604a5b8974f41eb1c3e614"
        Me.Text129.Name = "Text129"
        AddHandler Me.Text129.GetValue, AddressOf Me.Text129__GetValue
        Me.Text129.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text129.Interaction = Nothing
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text130
        '
        Me.Text130 = New Stimulsoft.Report.Components.StiText()
        Me.Text130.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.56, 0.74, 2.51, 0.21)
        Me.Text130.Guid = "87f6fdb993d6455ca6ae38bdaac86727"
        Me.Text130.Name = "Text130"
        AddHandler Me.Text130.GetValue, AddressOf Me.Text130__GetValue
        Me.Text130.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text130.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text130.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text130.Interaction = Nothing
        Me.Text130.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text130.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text130.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text131
        '
        Me.Text131 = New Stimulsoft.Report.Components.StiText()
        Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.52, 0.89, 2.71, 0.2)
        Me.Text131.Guid = "ff7df2de997f449c80d1d570b830ecfb"
        Me.Text131.Name = "Text131"
        AddHandler Me.Text131.GetValue, AddressOf Me.Text131__GetValue
        Me.Text131.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text131.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text131.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text131.Interaction = Nothing
        Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText()
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 1.04, 0.56, 0.2)
        Me.Text133.Guid = "92918ea15f7a4cc2be179554bf1b9d83"
        Me.Text133.Name = "Text133"
        AddHandler Me.Text133.GetValue, AddressOf Me.Text133__GetValue
        Me.Text133.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text133.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text133.Interaction = Nothing
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text134
        '
        Me.Text134 = New Stimulsoft.Report.Components.StiText()
        Me.Text134.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 1.03, 1.29, 0.2)
        Me.Text134.Guid = "41a2127ad48745b4a38e79076523b28a"
        Me.Text134.Name = "Text134"
        AddHandler Me.Text134.GetValue, AddressOf Me.Text134__GetValue
        Me.Text134.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text134.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text134.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text134.Interaction = Nothing
        Me.Text134.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text134.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text134.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text143
        '
        Me.Text143 = New Stimulsoft.Report.Components.StiText()
        Me.Text143.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.33, 1.32, 5.11, 0.2)
        Me.Text143.Guid = "96e367c42b364b50aebf972b09b58c8f"
        Me.Text143.Name = "Text143"
        AddHandler Me.Text143.GetValue, AddressOf Me.Text143__GetValue
        Me.Text143.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text143.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text143.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text143.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text143.Interaction = Nothing
        Me.Text143.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text143.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text143.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text147
        '
        Me.Text147 = New Stimulsoft.Report.Components.StiText()
        Me.Text147.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.55, 1.49, 3.98, 0.2)
        Me.Text147.Guid = "e32f7e2bcf8c4a979256ae0c34fabe16"
        Me.Text147.Name = "Text147"
        AddHandler Me.Text147.GetValue, AddressOf Me.Text147__GetValue
        Me.Text147.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text147.Border = New Stimulsoft.Base.Drawing.StiBorder((Stimulsoft.Base.Drawing.StiBorderSides.None), System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text147.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text147.Interaction = Nothing
        Me.Text147.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text147.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text147.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        InitializeComponent3()
    End Sub

End Class
