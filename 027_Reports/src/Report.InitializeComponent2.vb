Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " Component Initialization Code "
    Public Sub InitializeComponent2()
        '
        'Text4
        '
        Me.Text4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text4.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text6
        '
        Me.Text6 = New Stimulsoft.Report.Components.StiText
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.77, 0, 0.6, 0.2)
        AddHandler Me.Text6.BeforePrint, AddressOf Me.Text6_Conditions
        Me.Text6.Guid = "a90f349213bb46509aaf06697cd607c2"
        Me.Text6.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, AddressOf Me.Text6__GetValue
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text6.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 0, 0.57, 0.2)
        AddHandler Me.Text13.BeforePrint, AddressOf Me.Text13_Conditions
        Me.Text13.Guid = "37758a6a8b2b4accaece2045a53cea7e"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, AddressOf Me.Text13__GetValue
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0, 0, 0.59, 0.2)
        AddHandler Me.Text16.BeforePrint, AddressOf Me.Text16_Conditions
        Me.Text16.Guid = "a148a10c7c0a4d648ee30e584b30a58e"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, AddressOf Me.Text16__GetValue
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 0, 0.6, 0.2)
        AddHandler Me.Text14.BeforePrint, AddressOf Me.Text14_Conditions
        Me.Text14.Guid = "68f593992aef47a1ac2f3dfa175ad6f9"
        Me.Text14.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, AddressOf Me.Text14__GetValue
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text14.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2, 0, 0.6, 0.2)
        AddHandler Me.Text17.BeforePrint, AddressOf Me.Text17_Conditions
        Me.Text17.Guid = "93a29309a90943198e6b6895879a1913"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, AddressOf Me.Text17__GetValue
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.09, 0.19, 1.16, 0.2)
        Me.Text43.Guid = "edcb445aa51b456c989a724fa29507ee"
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, AddressOf Me.Text43__GetValue
        Me.Text43.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text43.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, False, False, " ")
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text89
        '
        Me.Text89 = New Stimulsoft.Report.Components.StiText
        Me.Text89.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.27, 0.19, 0.64, 0.2)
        Me.Text89.Guid = "894568ac27aa499682da6fa584159205"
        Me.Text89.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text89.Name = "Text89"
        AddHandler Me.Text89.GetValue, AddressOf Me.Text89__GetValue
        Me.Text89.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text89.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text89.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text89.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text89.Interaction = Nothing
        Me.Text89.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text89.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text89.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text89.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text103
        '
        Me.Text103 = New Stimulsoft.Report.Components.StiText
        Me.Text103.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.82, 0, 0.6, 0.2)
        AddHandler Me.Text103.BeforePrint, AddressOf Me.Text103_Conditions
        Me.Text103.Guid = "86f9e36bbea24305b010c108622b9a47"
        Me.Text103.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text103.Name = "Text103"
        AddHandler Me.Text103.GetValue, AddressOf Me.Text103__GetValue
        Me.Text103.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text103.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text103.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text103.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text103.Interaction = Nothing
        Me.Text103.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text103.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text103.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text103.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text104
        '
        Me.Text104 = New Stimulsoft.Report.Components.StiText
        Me.Text104.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0, 0.6, 0.2)
        AddHandler Me.Text104.BeforePrint, AddressOf Me.Text104_Conditions
        Me.Text104.Guid = "8eadcc42ef6942ad834b6215bf846ceb"
        Me.Text104.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text104.Name = "Text104"
        AddHandler Me.Text104.GetValue, AddressOf Me.Text104__GetValue
        Me.Text104.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text104.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text104.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text104.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text104.Interaction = Nothing
        Me.Text104.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text104.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text104.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text104.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text105
        '
        Me.Text105 = New Stimulsoft.Report.Components.StiText
        Me.Text105.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.05, 0, 0.66, 0.2)
        AddHandler Me.Text105.BeforePrint, AddressOf Me.Text105_Conditions
        Me.Text105.Guid = "c3a7ae756c5f41c3b044d1f88ee9d407"
        Me.Text105.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text105.Name = "Text105"
        AddHandler Me.Text105.GetValue, AddressOf Me.Text105__GetValue
        Me.Text105.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text105.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text105.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text105.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text105.Interaction = Nothing
        Me.Text105.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text105.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text105.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text105.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text106
        '
        Me.Text106 = New Stimulsoft.Report.Components.StiText
        Me.Text106.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.74, 0, 0.65, 0.2)
        AddHandler Me.Text106.BeforePrint, AddressOf Me.Text106_Conditions
        Me.Text106.Guid = "7e5dae2b63f34613a0262f9b74bcf0e7"
        Me.Text106.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text106.Name = "Text106"
        AddHandler Me.Text106.GetValue, AddressOf Me.Text106__GetValue
        Me.Text106.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text106.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text106.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text106.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text106.Interaction = Nothing
        Me.Text106.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text106.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text106.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text106.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text107
        '
        Me.Text107 = New Stimulsoft.Report.Components.StiText
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.42, 0, 0.67, 0.2)
        AddHandler Me.Text107.BeforePrint, AddressOf Me.Text107_Conditions
        Me.Text107.Guid = "6054daeb12474a08b354b345b72460ea"
        Me.Text107.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text107.Name = "Text107"
        AddHandler Me.Text107.GetValue, AddressOf Me.Text107__GetValue
        Me.Text107.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text107.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text107.Interaction = Nothing
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text2
        '
        Me.Text2 = New Stimulsoft.Report.Components.StiText
        Me.Text2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.11, 0, 0.6, 0.2)
        Me.Text2.Guid = "08af265df5294c2e92ebd5d8fc1d2ad6"
        Me.Text2.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text2.Name = "Text2"
        AddHandler Me.Text2.GetValue, AddressOf Me.Text2__GetValue
        Me.Text2.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text2.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Interaction = Nothing
        Me.Text2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text2.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91, 0.2, 0.64, 0.2)
        Me.Text8.Guid = "ad691c4dc58642e08444ef1c0db5705b"
        Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, AddressOf Me.Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text8.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.1, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.1, 0, 0)
        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"
        Me.EndPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.EndPointPrimitive36.Guid = Nothing
        Me.EndPointPrimitive36.Interaction = Nothing
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.1, 0, 0)
        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"
        Me.EndPointPrimitive37.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.EndPointPrimitive37.Guid = Nothing
        Me.EndPointPrimitive37.Interaction = Nothing
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.1, 0, 0)
        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"
        Me.EndPointPrimitive45.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.EndPointPrimitive45.Guid = Nothing
        Me.EndPointPrimitive45.Interaction = Nothing
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.1, 0, 0)
        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"
        Me.EndPointPrimitive46.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.EndPointPrimitive46.Guid = Nothing
        Me.EndPointPrimitive46.Interaction = Nothing
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.1, 0, 0)
        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"
        Me.EndPointPrimitive47.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.EndPointPrimitive47.Guid = Nothing
        Me.EndPointPrimitive47.Interaction = Nothing
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.0, 0.1, 0, 0)
        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"
        Me.EndPointPrimitive48.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.EndPointPrimitive48.Guid = Nothing
        Me.EndPointPrimitive48.Interaction = Nothing
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.1, 0, 0)
        Me.EndPointPrimitive49.Name = "EndPointPrimitive49"
        Me.EndPointPrimitive49.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.EndPointPrimitive49.Guid = Nothing
        Me.EndPointPrimitive49.Interaction = Nothing
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.1, 0, 0)
        Me.EndPointPrimitive50.Name = "EndPointPrimitive50"
        Me.EndPointPrimitive50.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.EndPointPrimitive50.Guid = Nothing
        Me.EndPointPrimitive50.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56, 0.4, 0, 0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16, 0.4, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "550fe8ca75d648f09467de4fe84ec532"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76, 0.4, 0, 0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.39, 0.4, 0, 0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, 0.39, 0, 0)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 0.4, 0, 0)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "b7ad7cfb5ff14eb793d7c7658a6fe39c"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2, 0.39, 0, 0)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "020b6bc902af4e109a5324874fd2bd27"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 0.4, 0, 0)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "870187fd8ff045ddb0b9cbf460253667"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.1, 0.4, 0, 0)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "48b6d5ea7ecd49a3944ab544a822ebfb"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.4, 10.71, 0.01)
        Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive4.Guid = "9027ff9f74c6489397ee532c957d0b21"
        Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
        Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive4.Interaction = Nothing
        Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive43
        '
        Me.EndPointPrimitive43 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.4, 0, 0)
        Me.EndPointPrimitive43.Name = "EndPointPrimitive43"
        Me.EndPointPrimitive43.ReferenceToGuid = "b5e0acd593314680aba80781ae8d21d6"
        Me.EndPointPrimitive43.Guid = Nothing
        Me.EndPointPrimitive43.Interaction = Nothing
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 0.1, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42, 0.4, 0, 0)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "f96ef27de3dd4fa1a7835f86f8b09de8"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.04, 0.4, 0, 0)
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "178efe53dfaa4e19a6b7805644523f07"
        Me.EndPointPrimitive22.Guid = Nothing
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.73, 0.4, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "15d26315e6be4d628029309c45a2daf9"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.41, 0.4, 0, 0)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "fb565358d70548158b1bae18631d145a"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'HorizontalLinePrimitive6
        '
        Me.HorizontalLinePrimitive6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.19, 2.5, 0.01)
        Me.HorizontalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive6.Name = "HorizontalLinePrimitive6"
        Me.HorizontalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive6.Guid = Nothing
        Me.HorizontalLinePrimitive6.Interaction = Nothing
        Me.HorizontalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive38
        '
        Me.StartPointPrimitive38 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25, 0.19, 0, 0)
        Me.StartPointPrimitive38.Name = "StartPointPrimitive38"
        Me.StartPointPrimitive38.ReferenceToGuid = "77a09ac01517466f82bd40020ff65054"
        Me.StartPointPrimitive38.Guid = Nothing
        Me.StartPointPrimitive38.Interaction = Nothing
        '
        'EndPointPrimitive33
        '
        Me.EndPointPrimitive33 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25, 0.4, 0, 0)
        Me.EndPointPrimitive33.Name = "EndPointPrimitive33"
        Me.EndPointPrimitive33.ReferenceToGuid = "77a09ac01517466f82bd40020ff65054"
        Me.EndPointPrimitive33.Guid = Nothing
        Me.EndPointPrimitive33.Interaction = Nothing
        '
        'StartPointPrimitive39
        '
        Me.StartPointPrimitive39 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.19, 0, 0)
        Me.StartPointPrimitive39.Name = "StartPointPrimitive39"
        Me.StartPointPrimitive39.ReferenceToGuid = "0f1af05cf52649cd87e32b18eca8afbb"
        Me.StartPointPrimitive39.Guid = Nothing
        Me.StartPointPrimitive39.Interaction = Nothing
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.85, 0.39, 0, 0)
        Me.EndPointPrimitive34.Name = "EndPointPrimitive34"
        Me.EndPointPrimitive34.ReferenceToGuid = "0f1af05cf52649cd87e32b18eca8afbb"
        Me.EndPointPrimitive34.Guid = Nothing
        Me.EndPointPrimitive34.Interaction = Nothing
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.76, 0.4, 0, 0)
        Me.EndPointPrimitive32.Name = "EndPointPrimitive32"
        Me.EndPointPrimitive32.ReferenceToGuid = "33ed4b78383f441b84ac058ff2287c86"
        Me.EndPointPrimitive32.Guid = Nothing
        Me.EndPointPrimitive32.Interaction = Nothing
        '
        'StartPointPrimitive48
        '
        Me.StartPointPrimitive48 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, -0.02, 0, 0)
        Me.StartPointPrimitive48.Name = "StartPointPrimitive48"
        Me.StartPointPrimitive48.ReferenceToGuid = "b5e0acd593314680aba80781ae8d21d6"
        Me.StartPointPrimitive48.Guid = Nothing
        Me.StartPointPrimitive48.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56, -0.08, 0, 0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16, -0.03, 0, 0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "550fe8ca75d648f09467de4fe84ec532"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76, -0.03, 0, 0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.39, -0.04, 0, 0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, -0.04, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.03, 0, 0)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "b7ad7cfb5ff14eb793d7c7658a6fe39c"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2, -0.04, 0, 0)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "020b6bc902af4e109a5324874fd2bd27"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        '
        'StartPointPrimitive33
        '
        Me.StartPointPrimitive33 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, -0.03, 0, 0)
        Me.StartPointPrimitive33.Name = "StartPointPrimitive33"
        Me.StartPointPrimitive33.ReferenceToGuid = "870187fd8ff045ddb0b9cbf460253667"
        Me.StartPointPrimitive33.Guid = Nothing
        Me.StartPointPrimitive33.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42, -0.03, 0, 0)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "f96ef27de3dd4fa1a7835f86f8b09de8"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.04, -0.03, 0, 0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "178efe53dfaa4e19a6b7805644523f07"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.73, -0.03, 0, 0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "15d26315e6be4d628029309c45a2daf9"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.41, -0.03, 0, 0)
        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"
        Me.StartPointPrimitive32.ReferenceToGuid = "fb565358d70548158b1bae18631d145a"
        Me.StartPointPrimitive32.Guid = Nothing
        Me.StartPointPrimitive32.Interaction = Nothing
        '
        'StartPointPrimitive34
        '
        Me.StartPointPrimitive34 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.1, -0.03, 0, 0)
        Me.StartPointPrimitive34.Name = "StartPointPrimitive34"
        Me.StartPointPrimitive34.ReferenceToGuid = "48b6d5ea7ecd49a3944ab544a822ebfb"
        Me.StartPointPrimitive34.Guid = Nothing
        Me.StartPointPrimitive34.Interaction = Nothing
        '
        'StartPointPrimitive37
        '
        Me.StartPointPrimitive37 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.76, -0.03, 0, 0)
        Me.StartPointPrimitive37.Name = "StartPointPrimitive37"
        Me.StartPointPrimitive37.ReferenceToGuid = "33ed4b78383f441b84ac058ff2287c86"
        Me.StartPointPrimitive37.Guid = Nothing
        Me.StartPointPrimitive37.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.71, 11.1, 0.6)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0, 0.58, 0.2)
        Me.Text3.Guid = "449c56cc30dd4fb582cd20b414c7518c"
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, AddressOf Me.Text3__GetValue
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.27, 0, 0.64, 0.2)
        Me.Text22.Guid = "d1a50f05120d4405a0fda9b97dff773b"
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text123
        '
        Me.Text123 = New Stimulsoft.Report.Components.StiText
        Me.Text123.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.54, 0, 0.6, 0.2)
        Me.Text123.Guid = "465bfe044f074abe8cde01817f7d890d"
        Me.Text123.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text123.Name = "Text123"
        AddHandler Me.Text123.GetValue, AddressOf Me.Text123__GetValue
        Me.Text123.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text123.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text123.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text123.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text123.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text123.Interaction = Nothing
        Me.Text123.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text123.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text123.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text123.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text124
        '
        Me.Text124 = New Stimulsoft.Report.Components.StiText
        Me.Text124.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.15, 0, 0.6, 0.2)
        Me.Text124.Guid = "2e584912daf648788b0b22377f6db407"
        Me.Text124.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text124.Name = "Text124"
        AddHandler Me.Text124.GetValue, AddressOf Me.Text124__GetValue
        Me.Text124.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text124.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text124.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text124.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text124.Interaction = Nothing
        Me.Text124.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text124.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text124.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text124.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text125
        '
        Me.Text125 = New Stimulsoft.Report.Components.StiText
        Me.Text125.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.77, 0, 0.6, 0.2)
        Me.Text125.Guid = "ed9d52f883154fcfbcedf9b3b6511e98"
        Me.Text125.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text125.Name = "Text125"
        AddHandler Me.Text125.GetValue, AddressOf Me.Text125__GetValue
        Me.Text125.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text125.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text125.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text125.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text125.Interaction = Nothing
        Me.Text125.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text125.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text125.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text125.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text126
        '
        Me.Text126 = New Stimulsoft.Report.Components.StiText
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.4, 0, 0.6, 0.2)
        Me.Text126.Guid = "60468b5cb312465fac06e38c8f84da98"
        Me.Text126.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text126.Name = "Text126"
        AddHandler Me.Text126.GetValue, AddressOf Me.Text126__GetValue
        Me.Text126.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text126.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text126.Interaction = Nothing
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text127
        '
        Me.Text127 = New Stimulsoft.Report.Components.StiText
        Me.Text127.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.0, 0, 0.6, 0.2)
        Me.Text127.Guid = "d5b36f146deb42fbb3150a48f087afa9"
        Me.Text127.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text127.Name = "Text127"
        AddHandler Me.Text127.GetValue, AddressOf Me.Text127__GetValue
        Me.Text127.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text127.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text127.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text127.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text127.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text127.Interaction = Nothing
        Me.Text127.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text127.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text127.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text127.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text128
        '
        Me.Text128 = New Stimulsoft.Report.Components.StiText
        Me.Text128.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 0, 0.6, 0.2)
        Me.Text128.Guid = "90e3a81497cb4885b0949d3510eb68b9"
        Me.Text128.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text128.Name = "Text128"
        AddHandler Me.Text128.GetValue, AddressOf Me.Text128__GetValue
        Me.Text128.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text128.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text128.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text128.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text128.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text128.Interaction = Nothing
        Me.Text128.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text128.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text128.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text128.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2, 0, 0.6, 0.2)
        Me.Text129.Guid = "b40ef7e1e1474c418b2edf0653fd0113"
        Me.Text129.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text129.Name = "Text129"
        AddHandler Me.Text129.GetValue, AddressOf Me.Text129__GetValue
        Me.Text129.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text129.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text129.Interaction = Nothing
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text130
        '
        Me.Text130 = New Stimulsoft.Report.Components.StiText
        Me.Text130.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.82, 0, 0.6, 0.2)
        Me.Text130.Guid = "b818edc413594f28879c6dd71351c73b"
        Me.Text130.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text130.Name = "Text130"
        AddHandler Me.Text130.GetValue, AddressOf Me.Text130__GetValue
        Me.Text130.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text130.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text130.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text130.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text130.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text130.Interaction = Nothing
        Me.Text130.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text130.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text130.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text130.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text131
        '
        Me.Text131 = New Stimulsoft.Report.Components.StiText
        Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0, 0.6, 0.2)
        Me.Text131.Guid = "585ea5ccd7e841efbd40c14f730d1e21"
        Me.Text131.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text131.Name = "Text131"
        AddHandler Me.Text131.GetValue, AddressOf Me.Text131__GetValue
        Me.Text131.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text131.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text131.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text131.Interaction = Nothing
        Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text131.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text132
        '
        Me.Text132 = New Stimulsoft.Report.Components.StiText
        Me.Text132.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.05, 0, 0.66, 0.2)
        Me.Text132.Guid = "f562436d10cc4f58b2ba5a3ae13fe6ae"
        Me.Text132.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text132.Name = "Text132"
        AddHandler Me.Text132.GetValue, AddressOf Me.Text132__GetValue
        Me.Text132.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text132.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text132.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text132.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text132.Interaction = Nothing
        Me.Text132.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text132.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text132.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text132.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.74, 0, 0.64, 0.2)
        Me.Text133.Guid = "10b9aab636094626a553557d8ed8759f"
        Me.Text133.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text133.Name = "Text133"
        AddHandler Me.Text133.GetValue, AddressOf Me.Text133__GetValue
        Me.Text133.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text133.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4.0, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text133.Interaction = Nothing
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text134
        '
        Me.Text134 = New Stimulsoft.Report.Components.StiText
        Me.Text134.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.42, 0, 0.67, 0.2)
        Me.Text134.Guid = "a1d9a590851b4ace8a342a8a45f7697d"
        Me.Text134.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text134.Name = "Text134"
        Me.InitializeComponent3()

    End Sub

#End Region

End Class
