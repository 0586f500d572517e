Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent4()
        '
        'Text128
        '
        Me.Text128.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 0, 0.23, 0.4)
        Me.Text128.Guid = "36e7a720bd0d47849d861f48c36087d7"
        Me.Text128.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text128.Name = "Text128"
        AddHandler Me.Text128.GetValue, AddressOf Me.Text128__GetValue
        Me.Text128.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text128.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text128.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text128.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text128.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text128.Interaction = Nothing
        Me.Text128.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text128.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text128.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText()
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.93, 0, 0.18, 0.4)
        Me.Text129.Guid = "367d4e0bab4d4b0aacf5f6f9db8b06ef"
        Me.Text129.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text129.Name = "Text129"
        AddHandler Me.Text129.GetValue, AddressOf Me.Text129__GetValue
        Me.Text129.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text129.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text129.Interaction = Nothing
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text130
        '
        Me.Text130 = New Stimulsoft.Report.Components.StiText()
        Me.Text130.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.12, 0, 0.17, 0.4)
        Me.Text130.Guid = "e32c25d0359a46a5b1888744ee1f44da"
        Me.Text130.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text130.Name = "Text130"
        AddHandler Me.Text130.GetValue, AddressOf Me.Text130__GetValue
        Me.Text130.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text130.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text130.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text130.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text130.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text130.Interaction = Nothing
        Me.Text130.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text130.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text130.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.27, 0.07, 1.48, 0.34)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, AddressOf Me.Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Guid = Nothing
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.83, 0.43, 0.24, 0.2)
        Me.Text48.Guid = "bd57fc31c70b41c7aea2bb5983af98f7"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, AddressOf Me.Text48__GetValue
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text48.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText()
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.21, 0.43, 0.24, 0.2)
        Me.Text50.Guid = "aaaba5e7190342368d36ab974cfb2ee9"
        Me.Text50.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, AddressOf Me.Text50__GetValue
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text50.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text147
        '
        Me.Text147 = New Stimulsoft.Report.Components.StiText()
        Me.Text147.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.65, 0.43, 0.24, 0.2)
        Me.Text147.Guid = "7bc1dbd3c259488e98a5dd7542223824"
        Me.Text147.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text147.Name = "Text147"
        AddHandler Me.Text147.GetValue, AddressOf Me.Text147__GetValue
        Me.Text147.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text147.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text147.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text147.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text147.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text147.Interaction = Nothing
        Me.Text147.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text147.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text147.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text151
        '
        Me.Text151 = New Stimulsoft.Report.Components.StiText()
        Me.Text151.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.05, 0.43, 0.24, 0.2)
        Me.Text151.Guid = "fe73f1690c7f4c32ae62db66ae70ea67"
        Me.Text151.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text151.Name = "Text151"
        AddHandler Me.Text151.GetValue, AddressOf Me.Text151__GetValue
        Me.Text151.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text151.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text151.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text151.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text151.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text151.Interaction = Nothing
        Me.Text151.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text151.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text151.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text155
        '
        Me.Text155 = New Stimulsoft.Report.Components.StiText()
        Me.Text155.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.47, 0.43, 0.24, 0.2)
        Me.Text155.Guid = "3eea5b604b7f4f9aa0dc800fac515771"
        Me.Text155.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text155.Name = "Text155"
        AddHandler Me.Text155.GetValue, AddressOf Me.Text155__GetValue
        Me.Text155.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text155.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text155.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text155.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text155.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text155.Interaction = Nothing
        Me.Text155.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text155.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text155.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text159
        '
        Me.Text159 = New Stimulsoft.Report.Components.StiText()
        Me.Text159.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88, 0.43, 0.24, 0.2)
        Me.Text159.Guid = "ee4e725dada5492e87f208f190bb0b66"
        Me.Text159.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text159.Name = "Text159"
        AddHandler Me.Text159.GetValue, AddressOf Me.Text159__GetValue
        Me.Text159.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text159.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text159.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text159.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text159.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text159.Interaction = Nothing
        Me.Text159.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text159.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text159.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text163
        '
        Me.Text163 = New Stimulsoft.Report.Components.StiText()
        Me.Text163.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, 0.43, 0.24, 0.2)
        Me.Text163.Guid = "f62b7a51462144ee8da36380730eb23f"
        Me.Text163.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text163.Name = "Text163"
        AddHandler Me.Text163.GetValue, AddressOf Me.Text163__GetValue
        Me.Text163.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text163.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text163.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text163.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text163.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text163.Interaction = Nothing
        Me.Text163.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text163.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text163.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text167
        '
        Me.Text167 = New Stimulsoft.Report.Components.StiText()
        Me.Text167.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.67, 0.43, 0.24, 0.2)
        Me.Text167.Guid = "81f1d7b117c24b128bf3f90005c0fb63"
        Me.Text167.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text167.Name = "Text167"
        AddHandler Me.Text167.GetValue, AddressOf Me.Text167__GetValue
        Me.Text167.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text167.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text167.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text167.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text167.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text167.Interaction = Nothing
        Me.Text167.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text167.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text167.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text171
        '
        Me.Text171 = New Stimulsoft.Report.Components.StiText()
        Me.Text171.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.12, 0.43, 0.24, 0.2)
        Me.Text171.Guid = "c7f0b14b75a84bce983056563ef67000"
        Me.Text171.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text171.Name = "Text171"
        AddHandler Me.Text171.GetValue, AddressOf Me.Text171__GetValue
        Me.Text171.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text171.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text171.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text171.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text171.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text171.Interaction = Nothing
        Me.Text171.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text171.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text171.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text175
        '
        Me.Text175 = New Stimulsoft.Report.Components.StiText()
        Me.Text175.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, 0.43, 0.24, 0.2)
        Me.Text175.Guid = "0b8a65f8d9954fc6b4989b8e79d8ce43"
        Me.Text175.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text175.Name = "Text175"
        AddHandler Me.Text175.GetValue, AddressOf Me.Text175__GetValue
        Me.Text175.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text175.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text175.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text175.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text175.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text175.Interaction = Nothing
        Me.Text175.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text175.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text175.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text179
        '
        Me.Text179 = New Stimulsoft.Report.Components.StiText()
        Me.Text179.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.93, 0.43, 0.24, 0.2)
        Me.Text179.Guid = "0f5895f82c784e0baf79d3a635d001de"
        Me.Text179.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text179.Name = "Text179"
        AddHandler Me.Text179.GetValue, AddressOf Me.Text179__GetValue
        Me.Text179.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text179.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text179.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text179.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text179.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text179.Interaction = Nothing
        Me.Text179.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text179.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text179.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text183
        '
        Me.Text183 = New Stimulsoft.Report.Components.StiText()
        Me.Text183.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.35, 0.43, 0.24, 0.2)
        Me.Text183.Guid = "35f84b5a3a6c4191ad545348eeee9060"
        Me.Text183.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text183.Name = "Text183"
        AddHandler Me.Text183.GetValue, AddressOf Me.Text183__GetValue
        Me.Text183.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text183.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text183.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text183.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text183.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text183.Interaction = Nothing
        Me.Text183.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text183.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text183.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text187
        '
        Me.Text187 = New Stimulsoft.Report.Components.StiText()
        Me.Text187.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.75, 0.43, 0.24, 0.2)
        Me.Text187.Guid = "746f1cb24bdf4f3da591aa8a82cec2f4"
        Me.Text187.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text187.Name = "Text187"
        AddHandler Me.Text187.GetValue, AddressOf Me.Text187__GetValue
        Me.Text187.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text187.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text187.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text187.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text187.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text187.Interaction = Nothing
        Me.Text187.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text187.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text187.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text191
        '
        Me.Text191 = New Stimulsoft.Report.Components.StiText()
        Me.Text191.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.13, 0.43, 0.24, 0.2)
        Me.Text191.Guid = "9255212aff6a4a779c45b095dfbd96cf"
        Me.Text191.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text191.Name = "Text191"
        AddHandler Me.Text191.GetValue, AddressOf Me.Text191__GetValue
        Me.Text191.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text191.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text191.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text191.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text191.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text191.Interaction = Nothing
        Me.Text191.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text191.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text191.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text195
        '
        Me.Text195 = New Stimulsoft.Report.Components.StiText()
        Me.Text195.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 0.43, 0.24, 0.2)
        Me.Text195.Guid = "860407d4027e4844ba3cfc8e7450d789"
        Me.Text195.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text195.Name = "Text195"
        AddHandler Me.Text195.GetValue, AddressOf Me.Text195__GetValue
        Me.Text195.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text195.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text195.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text195.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text195.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text195.Interaction = Nothing
        Me.Text195.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text195.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text195.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text199
        '
        Me.Text199 = New Stimulsoft.Report.Components.StiText()
        Me.Text199.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.26, 0.67, 0.3, 0.16)
        Me.Text199.Guid = "28d4cbfd2d7645cab0c676be8ecc5071"
        Me.Text199.Name = "Text199"
        AddHandler Me.Text199.GetValue, AddressOf Me.Text199__GetValue
        Me.Text199.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text199.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text199.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text199.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text199.Interaction = Nothing
        Me.Text199.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text199.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text199.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text161
        '
        Me.Text161 = New Stimulsoft.Report.Components.StiText()
        Me.Text161.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.76, 0.03, 0.38, 0.36)
        AddHandler Me.Text161.BeforePrint, AddressOf Me.Text161_Conditions
        Me.Text161.Guid = "60d08a8ed1024fbd89e03ea0ba97053a"
        Me.Text161.Name = "Text161"
        AddHandler Me.Text161.GetValue, AddressOf Me.Text161__GetValue
        Me.Text161.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text161.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text161.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text161.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text161.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text161.Interaction = Nothing
        Me.Text161.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text161.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text161.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text162
        '
        Me.Text162 = New Stimulsoft.Report.Components.StiText()
        Me.Text162.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.17, 0.02, 0.42, 0.38)
        AddHandler Me.Text162.BeforePrint, AddressOf Me.Text162_Conditions
        Me.Text162.Guid = "c4ba2b9c653947aebbd92e9f3cb2c073"
        Me.Text162.Name = "Text162"
        AddHandler Me.Text162.GetValue, AddressOf Me.Text162__GetValue
        Me.Text162.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text162.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text162.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text162.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text162.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text162.Interaction = Nothing
        Me.Text162.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text162.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text162.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text165
        '
        Me.Text165 = New Stimulsoft.Report.Components.StiText()
        Me.Text165.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.59, 0.01, 0.38, 0.38)
        AddHandler Me.Text165.BeforePrint, AddressOf Me.Text165_Conditions
        Me.Text165.Guid = "c97db073c2a846bf9d8278eb86c0fdaa"
        Me.Text165.Name = "Text165"
        AddHandler Me.Text165.GetValue, AddressOf Me.Text165__GetValue
        Me.Text165.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text165.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text165.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text165.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text165.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text165.Interaction = Nothing
        Me.Text165.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text165.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text165.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text173
        '
        Me.Text173 = New Stimulsoft.Report.Components.StiText()
        Me.Text173.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 0.04, 0.38, 0.37)
        AddHandler Me.Text173.BeforePrint, AddressOf Me.Text173_Conditions
        Me.Text173.Guid = "e62363c8b8434787a27577e6f08a3f3f"
        Me.Text173.Name = "Text173"
        AddHandler Me.Text173.GetValue, AddressOf Me.Text173__GetValue
        Me.Text173.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text173.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text173.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text173.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text173.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text173.Interaction = Nothing
        Me.Text173.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text173.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text173.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text174
        '
        Me.Text174 = New Stimulsoft.Report.Components.StiText()
        Me.Text174.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.03, 0.38, 0.37)
        AddHandler Me.Text174.BeforePrint, AddressOf Me.Text174_Conditions
        Me.Text174.Guid = "4ab17ff6816342fca763da2a6ad73df7"
        Me.Text174.Name = "Text174"
        AddHandler Me.Text174.GetValue, AddressOf Me.Text174__GetValue
        Me.Text174.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text174.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text174.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text174.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text174.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text174.Interaction = Nothing
        Me.Text174.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text174.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text174.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text177
        '
        Me.Text177 = New Stimulsoft.Report.Components.StiText()
        Me.Text177.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.03, 0.41, 0.38)
        AddHandler Me.Text177.BeforePrint, AddressOf Me.Text177_Conditions
        Me.Text177.Guid = "acbe85b661eb44849ce9c5b60b71d79e"
        Me.Text177.Name = "Text177"
        AddHandler Me.Text177.GetValue, AddressOf Me.Text177__GetValue
        Me.Text177.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text177.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text177.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text177.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text177.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text177.Interaction = Nothing
        Me.Text177.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text177.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text177.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text178
        '
        Me.Text178 = New Stimulsoft.Report.Components.StiText()
        Me.Text178.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.23, 0.03, 0.38, 0.37)
        AddHandler Me.Text178.BeforePrint, AddressOf Me.Text178_Conditions
        Me.Text178.Guid = "385c43b91aff4d8b8c5d7c73533e0229"
        Me.Text178.Name = "Text178"
        AddHandler Me.Text178.GetValue, AddressOf Me.Text178__GetValue
        Me.Text178.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text178.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text178.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text178.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text178.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text178.Interaction = Nothing
        Me.Text178.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text178.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text178.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text181
        '
        Me.Text181 = New Stimulsoft.Report.Components.StiText()
        Me.Text181.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.62, 0.02, 0.4, 0.39)
        AddHandler Me.Text181.BeforePrint, AddressOf Me.Text181_Conditions
        Me.Text181.Guid = "43559702d96f4ad99217a84496d40812"
        Me.Text181.Name = "Text181"
        AddHandler Me.Text181.GetValue, AddressOf Me.Text181__GetValue
        Me.Text181.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text181.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text181.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text181.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text181.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text181.Interaction = Nothing
        Me.Text181.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text181.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text181.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text182
        '
        Me.Text182 = New Stimulsoft.Report.Components.StiText()
        Me.Text182.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.05, 0.02, 0.38, 0.38)
        AddHandler Me.Text182.BeforePrint, AddressOf Me.Text182_Conditions
        Me.Text182.Guid = "286df8cd53c448bab5e3cad92ec40fc4"
        Me.Text182.Name = "Text182"
        AddHandler Me.Text182.GetValue, AddressOf Me.Text182__GetValue
        Me.Text182.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text182.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text182.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text182.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text182.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text182.Interaction = Nothing
        Me.Text182.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text182.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text182.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text185
        '
        Me.Text185 = New Stimulsoft.Report.Components.StiText()
        Me.Text185.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.46, 0, 0.4, 0.41)
        AddHandler Me.Text185.BeforePrint, AddressOf Me.Text185_Conditions
        Me.Text185.Guid = "c116c9a2d5f340c2b633bba49a5eecb8"
        Me.Text185.Name = "Text185"
        AddHandler Me.Text185.GetValue, AddressOf Me.Text185__GetValue
        Me.Text185.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text185.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text185.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text185.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text185.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text185.Interaction = Nothing
        Me.Text185.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text185.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text185.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text186
        '
        Me.Text186 = New Stimulsoft.Report.Components.StiText()
        Me.Text186.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.88, 0.03, 0.38, 0.37)
        AddHandler Me.Text186.BeforePrint, AddressOf Me.Text186_Conditions
        Me.Text186.Guid = "4f5b2b47ee5a4e38a263415cf0849c2a"
        Me.Text186.Name = "Text186"
        AddHandler Me.Text186.GetValue, AddressOf Me.Text186__GetValue
        Me.Text186.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text186.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text186.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text186.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text186.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text186.Interaction = Nothing
        Me.Text186.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text186.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text186.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text189
        '
        Me.Text189 = New Stimulsoft.Report.Components.StiText()
        Me.Text189.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.28, 0.03, 0.38, 0.37)
        AddHandler Me.Text189.BeforePrint, AddressOf Me.Text189_Conditions
        Me.Text189.Guid = "556940de09f24268bbace7806689662d"
        Me.Text189.Name = "Text189"
        AddHandler Me.Text189.GetValue, AddressOf Me.Text189__GetValue
        Me.Text189.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text189.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text189.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text189.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text189.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text189.Interaction = Nothing
        Me.Text189.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text189.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text189.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text190
        '
        Me.Text190 = New Stimulsoft.Report.Components.StiText()
        Me.Text190.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.69, 0.03, 0.38, 0.37)
        AddHandler Me.Text190.BeforePrint, AddressOf Me.Text190_Conditions
        Me.Text190.Guid = "f3a6feb5d95e491484b18f0d0a090684"
        Me.Text190.Name = "Text190"
        AddHandler Me.Text190.GetValue, AddressOf Me.Text190__GetValue
        Me.Text190.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text190.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text190.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text190.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text190.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text190.Interaction = Nothing
        Me.Text190.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text190.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text190.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text193
        '
        Me.Text193 = New Stimulsoft.Report.Components.StiText()
        Me.Text193.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 0.02, 0.35, 0.4)
        AddHandler Me.Text193.BeforePrint, AddressOf Me.Text193_Conditions
        Me.Text193.Guid = "c1d401253112443fa0b2e875e988c5d4"
        Me.Text193.Name = "Text193"
        AddHandler Me.Text193.GetValue, AddressOf Me.Text193__GetValue
        Me.Text193.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text193.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text193.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text193.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text193.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text193.Interaction = Nothing
        Me.Text193.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text193.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text193.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text194
        '
        Me.Text194 = New Stimulsoft.Report.Components.StiText()
        Me.Text194.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.03, 0.36, 0.38)
        AddHandler Me.Text194.BeforePrint, AddressOf Me.Text194_Conditions
        Me.Text194.Guid = "d4413dfc096d47878c03e8e1fcaa326b"
        Me.Text194.Name = "Text194"
        AddHandler Me.Text194.GetValue, AddressOf Me.Text194__GetValue
        Me.Text194.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text194.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text194.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text194.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text194.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text194.Interaction = Nothing
        Me.Text194.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text194.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text194.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text197
        '
        Me.Text197 = New Stimulsoft.Report.Components.StiText()
        Me.Text197.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.79, 0.03, 0.32, 0.37)
        AddHandler Me.Text197.BeforePrint, AddressOf Me.Text197_Conditions
        Me.Text197.Guid = "75ce14cd09c6423fb9abf6b46441e7ab"
        Me.Text197.Name = "Text197"
        AddHandler Me.Text197.GetValue, AddressOf Me.Text197__GetValue
        Me.Text197.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text197.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Bottom
        Me.Text197.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text197.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text197.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text197.Interaction = Nothing
        Me.Text197.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text197.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.DarkGray)
        Me.Text197.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text201
        '
        Me.Text201 = New Stimulsoft.Report.Components.StiText()
        Me.Text201.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 0.68, 0.41, 0.2)
        Me.Text201.Guid = "d5ef3c3470b6432a8faaee0e4701dd3f"
        Me.Text201.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text201.Name = "Text201"
        AddHandler Me.Text201.GetValue, AddressOf Me.Text201__GetValue
        Me.Text201.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text201.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text201.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text201.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text201.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text201.Interaction = Nothing
        Me.Text201.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text201.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text201.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text202
        '
        Me.Text202 = New Stimulsoft.Report.Components.StiText()
        Me.Text202.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.6, 0.68, 0.41, 0.2)
        Me.Text202.Guid = "b62fbe44b4714b52b941ac19e3654b92"
        Me.Text202.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text202.Name = "Text202"
        AddHandler Me.Text202.GetValue, AddressOf Me.Text202__GetValue
        Me.Text202.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text202.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text202.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text202.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text202.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text202.Interaction = Nothing
        Me.Text202.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text202.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text202.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text203
        '
        Me.Text203 = New Stimulsoft.Report.Components.StiText()
        Me.Text203.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.03, 0.68, 0.41, 0.2)
        Me.Text203.Guid = "dbc73145055f40288bf754631f5adede"
        Me.Text203.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text203.Name = "Text203"
        AddHandler Me.Text203.GetValue, AddressOf Me.Text203__GetValue
        Me.Text203.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text203.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text203.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text203.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text203.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text203.Interaction = Nothing
        Me.Text203.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text203.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text203.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text200
        '
        Me.Text200 = New Stimulsoft.Report.Components.StiText()
        Me.Text200.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.74, 0.68, 0.41, 0.2)
        Me.Text200.Guid = "20b59eff0c3a4ebcb52dacec97418672"
        Me.Text200.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text200.Name = "Text200"
        AddHandler Me.Text200.GetValue, AddressOf Me.Text200__GetValue
        Me.Text200.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text200.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text200.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text200.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text200.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text200.Interaction = Nothing
        Me.Text200.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text200.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text200.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text204
        '
        Me.Text204 = New Stimulsoft.Report.Components.StiText()
        Me.Text204.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 0.68, 0.41, 0.2)
        Me.Text204.Guid = "a1ec2faf617a4908a6b5707058894fc4"
        Me.Text204.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text204.Name = "Text204"
        AddHandler Me.Text204.GetValue, AddressOf Me.Text204__GetValue
        Me.Text204.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text204.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text204.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text204.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text204.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text204.Interaction = Nothing
        Me.Text204.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text204.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text204.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text205
        '
        Me.Text205 = New Stimulsoft.Report.Components.StiText()
        Me.Text205.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.68, 0.41, 0.2)
        Me.Text205.Guid = "483a7d6168384e0b8aa9df2e17a985e8"
        Me.Text205.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text205.Name = "Text205"
        AddHandler Me.Text205.GetValue, AddressOf Me.Text205__GetValue
        Me.Text205.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text205.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text205.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text205.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text205.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text205.Interaction = Nothing
        Me.Text205.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text205.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text205.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text206
        '
        Me.Text206 = New Stimulsoft.Report.Components.StiText()
        Me.Text206.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.21, 0.68, 0.41, 0.2)
        Me.Text206.Guid = "369c11b032fe43d3a7a7a6b4c82a3be9"
        Me.Text206.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text206.Name = "Text206"
        AddHandler Me.Text206.GetValue, AddressOf Me.Text206__GetValue
        Me.Text206.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text206.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text206.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text206.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text206.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text206.Interaction = Nothing
        Me.Text206.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text206.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text206.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text207
        '
        Me.Text207 = New Stimulsoft.Report.Components.StiText()
        Me.Text207.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.62, 0.68, 0.41, 0.2)
        Me.Text207.Guid = "63a9da66aa0c473cb2e4077e3ad77076"
        Me.Text207.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text207.Name = "Text207"
        AddHandler Me.Text207.GetValue, AddressOf Me.Text207__GetValue
        Me.Text207.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text207.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text207.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text207.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text207.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text207.Interaction = Nothing
        Me.Text207.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text207.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text207.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text208
        '
        Me.Text208 = New Stimulsoft.Report.Components.StiText()
        Me.Text208.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.69, 0.43, 0.2)
        Me.Text208.Guid = "b2c08ff1433c4c438abe093094a6dce1"
        Me.Text208.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text208.Name = "Text208"
        AddHandler Me.Text208.GetValue, AddressOf Me.Text208__GetValue
        Me.Text208.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text208.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text208.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text208.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text208.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text208.Interaction = Nothing
        Me.Text208.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text208.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text208.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text209
        '
        Me.Text209 = New Stimulsoft.Report.Components.StiText()
        Me.Text209.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.45, 0.68, 0.41, 0.2)
        Me.Text209.Guid = "9d3365506e7146419fd9046fb0b1de99"
        Me.Text209.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text209.Name = "Text209"
        AddHandler Me.Text209.GetValue, AddressOf Me.Text209__GetValue
        Me.Text209.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text209.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text209.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text209.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text209.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text209.Interaction = Nothing
        Me.Text209.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text209.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text209.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text210
        '
        Me.Text210 = New Stimulsoft.Report.Components.StiText()
        Me.Text210.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.87, 0.68, 0.41, 0.2)
        Me.Text210.Guid = "7f9e50c75e584216bd9b7a47090796ab"
        Me.Text210.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text210.Name = "Text210"
        AddHandler Me.Text210.GetValue, AddressOf Me.Text210__GetValue
        Me.Text210.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text210.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text210.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text210.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text210.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text210.Interaction = Nothing
        Me.Text210.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text210.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text210.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text211
        '
        Me.Text211 = New Stimulsoft.Report.Components.StiText()
        Me.Text211.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, 0.68, 0.41, 0.2)
        Me.Text211.Guid = "f87a4f4840604360877f57dcdc36b013"
        Me.Text211.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text211.Name = "Text211"
        AddHandler Me.Text211.GetValue, AddressOf Me.Text211__GetValue
        Me.Text211.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text211.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text211.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text211.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text211.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text211.Interaction = Nothing
        Me.Text211.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text211.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text211.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text212
        '
        Me.Text212 = New Stimulsoft.Report.Components.StiText()
        Me.Text212.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.68, 0.68, 0.41, 0.2)
        Me.Text212.Guid = "ad81cf823a094050942a9074a4d42458"
        Me.Text212.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text212.Name = "Text212"
        AddHandler Me.Text212.GetValue, AddressOf Me.Text212__GetValue
        Me.Text212.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text212.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text212.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text212.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text212.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text212.Interaction = Nothing
        Me.Text212.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text212.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text212.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text213
        '
        Me.Text213 = New Stimulsoft.Report.Components.StiText()
        Me.Text213.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.07, 0.68, 0.41, 0.2)
        Me.Text213.Guid = "37c316373c6d4d11a64e9046ad50ec4f"
        Me.Text213.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text213.Name = "Text213"
        AddHandler Me.Text213.GetValue, AddressOf Me.Text213__GetValue
        Me.Text213.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text213.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text213.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text213.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text213.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text213.Interaction = Nothing
        Me.Text213.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text213.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text213.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text214
        '
        Me.Text214 = New Stimulsoft.Report.Components.StiText()
        Me.Text214.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42, 0.68, 0.41, 0.2)
        Me.Text214.Guid = "80747b29980245368787a1db18efffa8"
        Me.Text214.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text214.Name = "Text214"
        AddHandler Me.Text214.GetValue, AddressOf Me.Text214__GetValue
        Me.Text214.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text214.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text214.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text214.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text214.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text214.Interaction = Nothing
        Me.Text214.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text214.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text214.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text215
        '
        Me.Text215 = New Stimulsoft.Report.Components.StiText()
        Me.Text215.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.19, 0.41, 0.2)
        Me.Text215.Guid = "49cdb6d6e9a84990a1e587cf736ec538"
        Me.Text215.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text215.Name = "Text215"
        AddHandler Me.Text215.GetValue, AddressOf Me.Text215__GetValue
        Me.Text215.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text215.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text215.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text215.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text215.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text215.Interaction = Nothing
        Me.Text215.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text215.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text215.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text216
        '
        Me.Text216 = New Stimulsoft.Report.Components.StiText()
        Me.Text216.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 0.19, 0.41, 0.2)
        Me.Text216.Guid = "df792651f1e04bc4b3b1cebef1450675"
        Me.Text216.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text216.Name = "Text216"
        AddHandler Me.Text216.GetValue, AddressOf Me.Text216__GetValue
        Me.Text216.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text216.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text216.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text216.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text216.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text216.Interaction = Nothing
        Me.Text216.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text216.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text216.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text217
        '
        Me.Text217 = New Stimulsoft.Report.Components.StiText()
        Me.Text217.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.59, 0.19, 0.41, 0.2)
        Me.Text217.Guid = "620640ebf49241dc904e2c110c641392"
        Me.Text217.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text217.Name = "Text217"
        AddHandler Me.Text217.GetValue, AddressOf Me.Text217__GetValue
        Me.Text217.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text217.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text217.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text217.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text217.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text217.Interaction = Nothing
        Me.Text217.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text217.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text217.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text218
        '
        Me.Text218 = New Stimulsoft.Report.Components.StiText()
        Me.Text218.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3, 0.19, 0.41, 0.2)
        Me.Text218.Guid = "46acda48fcd7465f8cdc41e9582f861c"
        Me.Text218.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text218.Name = "Text218"
        AddHandler Me.Text218.GetValue, AddressOf Me.Text218__GetValue
        Me.Text218.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text218.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text218.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text218.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text218.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text218.Interaction = Nothing
        Me.Text218.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text218.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text218.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text219
        '
        Me.Text219 = New Stimulsoft.Report.Components.StiText()
        Me.Text219.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 0.19, 0.41, 0.2)
        Me.Text219.Guid = "0ae4e040dc964fc1b3764bc999d9dd37"
        Me.Text219.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text219.Name = "Text219"
        AddHandler Me.Text219.GetValue, AddressOf Me.Text219__GetValue
        Me.Text219.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text219.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text219.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text219.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text219.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text219.Interaction = Nothing
        Me.Text219.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text219.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text219.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        InitializeComponent5()
    End Sub

End Class
