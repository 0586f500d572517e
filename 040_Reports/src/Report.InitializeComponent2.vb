Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.ComponentModel
Imports Stimulsoft.Controls
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"
    Public Sub InitializeComponent2()
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30 = New Stimulsoft.Report.Components.StiText
        '
        'Text30
        '
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.2, 12, 5.5)
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, AddressOf Me.Text30__GetValue
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text30.Guid = Nothing
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        '
        'Text31
        '
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(63.5, 0.2, 17.78, 5.08)
        Me.Text31.Guid = "c0fdd83044f34311aa68dc27900009c9"
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, AddressOf Me.Text31__GetValue
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text32 = New Stimulsoft.Report.Components.StiText
        '
        'Text32
        '
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(81.28, 0, 17.78, 5.08)
        Me.Text32.Guid = "da11b6100b0b495eadee90f1a499d4cf"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, AddressOf Me.Text32__GetValue
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        '
        'Text33
        '
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(99.06, 0.2, 17.78, 5.08)
        Me.Text33.Guid = "0041f549421142d2a74e9b94938efb56"
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, AddressOf Me.Text33__GetValue
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text34 = New Stimulsoft.Report.Components.StiText
        '
        'Text34
        '
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(116, 0.2, 18, 5.08)
        Me.Text34.Guid = "a909dac2f4d641ad811460894fbf8b2e"
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, AddressOf Me.Text34__GetValue
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text35 = New Stimulsoft.Report.Components.StiText
        '
        'Text35
        '
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(134, 0.2, 18, 5.08)
        Me.Text35.Guid = "e223ff374469482eaf8da2ff718ad891"
        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, AddressOf Me.Text35__GetValue
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text36 = New Stimulsoft.Report.Components.StiText
        '
        'Text36
        '
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(152, 0.2, 18, 5.08)
        Me.Text36.Guid = "27df79dea98f4cf7bb051616fcac8cde"
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, AddressOf Me.Text36__GetValue
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text37 = New Stimulsoft.Report.Components.StiText
        '
        'Text37
        '
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(170, 0.2, 18, 5.08)
        Me.Text37.Guid = "2369522b36474aff94f567c05d8e9d68"
        Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, AddressOf Me.Text37__GetValue
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text38 = New Stimulsoft.Report.Components.StiText
        '
        'Text38
        '
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(189.52, -0.06, 16, 5.08)
        Me.Text38.Guid = "a3dd06aacc464f638a6acae738bc2b42"
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, AddressOf Me.Text38__GetValue
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text39 = New Stimulsoft.Report.Components.StiText
        '
        'Text39
        '
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(205.52, -0.06, 18, 5.08)
        Me.Text39.Guid = "6e9007232ad64eb4b36903015024f8ff"
        Me.Text39.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text39.Name = "Text39"
        AddHandler Me.Text39.GetValue, AddressOf Me.Text39__GetValue
        Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text39.Interaction = Nothing
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text40 = New Stimulsoft.Report.Components.StiText
        '
        'Text40
        '
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(223.52, -0.06, 18, 5.08)
        Me.Text40.Guid = "8fa5c8342f764770adf2cd314828e7e2"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, AddressOf Me.Text40__GetValue
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text41 = New Stimulsoft.Report.Components.StiText
        '
        'Text41
        '
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(241.52, -0.06, 18, 5.08)
        Me.Text41.Guid = "f3c7eb755b6e4728b42435b01641a0ff"
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, AddressOf Me.Text41__GetValue
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text42 = New Stimulsoft.Report.Components.StiText
        '
        'Text42
        '
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(259.52, -0.06, 18, 5.08)
        Me.Text42.Guid = "6eec3144a06e4fb3afcbfbc9286e3bf8"
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, AddressOf Me.Text42__GetValue
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextFormat = CType(New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " "), Stimulsoft.Report.Components.TextFormats.StiFormatService)
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        '
        'Text43
        '
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(16, 0.2, 45.75, 11.66)
        Me.Text43.Guid = "afb55601b54347338b3bcd771ef9313c"
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, AddressOf Me.Text43__GetValue
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2, 0.1, 276, 0.254)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Guid = Nothing
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        '
        'ReportSummary1
        '
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 96.9, 279.38, 18)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine1
        '
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.54, 28.51, 0.254, 10.16)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "985d807649ee4f46938281f2c7521a43"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine2
        '
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(99.06, 28.51, 0.254, 10.16)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine6
        '
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(81.28, 28.51, 0.254, 10.16)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "92b2e661a1c4435eb155d5d77031b07a"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine8
        '
        Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(134.11, 28.51, 0.254, 10.16)
        Me.VerticalLine8.Color = System.Drawing.Color.Black
        Me.VerticalLine8.Guid = "11ab573590eb4194be42e801ecb10786"
        Me.VerticalLine8.Name = "VerticalLine8"
        Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8.Interaction = Nothing
        Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine11
        '
        Me.VerticalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(170.18, 28.51, 0.254, 10.16)
        Me.VerticalLine11.Color = System.Drawing.Color.Black
        Me.VerticalLine11.Guid = "eca2fcda93d44662a176bd7e53806714"
        Me.VerticalLine11.Name = "VerticalLine11"
        Me.VerticalLine11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine11.Interaction = Nothing
        Me.VerticalLine11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine13
        '
        Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(223.52, 28.51, 0.254, 10.16)
        Me.VerticalLine13.Color = System.Drawing.Color.Black
        Me.VerticalLine13.Guid = "107c42160d704165b60556cc740a9804"
        Me.VerticalLine13.Name = "VerticalLine13"
        Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13.Interaction = Nothing
        Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine3
        '
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(205.74, 28.51, 0.254, 10.16)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "3043739fb7ba40f698b30407d5d805c2"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine4
        '
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(276.86, 28.51, 0.254, 10.16)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "e04096b218724438ace301c47de96849"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine7
        '
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(63.5, 28.51, 0.254, 10.16)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "88bef85b76394a6dbb0da5cfc97b47e0"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine9
        '
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(152.4, 28.51, 0.254, 10.16)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "cd2db2b6a9f34405bca1ee60df8fba2d"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine10
        '
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(187.96, 28.51, 0.254, 10.16)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "e1c19211beae462487b72a6e8836e272"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine12
        '
        Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(241.3, 28.51, 0.254, 10.16)
        Me.VerticalLine12.Color = System.Drawing.Color.Black
        Me.VerticalLine12.Guid = "1715de5c4ce44d779c58063294445ba8"
        Me.VerticalLine12.Name = "VerticalLine12"
        Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12.Interaction = Nothing
        Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(259.08, 28.51, 0.254, 10.16)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "669dc281837d4b9a80033eafe4d1d8a8"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(116.84, 28.51, 0.254, 10.16)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "b5b1924fdadd4054b69a3df66a9c3314"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(7.62, 10, 2.286, 10)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        Me.PrinterSettings = Me.Report_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        'ReportTitle1
        '
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportTitle1
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        'Text55
        '
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportTitle1
        'PageFooter1
        '
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        'Text50
        '
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        'Text51
        '
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        'PageHeader1
        '
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeader1
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.PageHeader1
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.PageHeader1
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.PageHeader1
        'Text23
        '
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.PageHeader1
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.PageHeader1
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.PageHeader1
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.PageHeader1
        'HorizontalLine5
        '
        Me.HorizontalLine5.Page = Me.Page1
        Me.HorizontalLine5.Parent = Me.PageHeader1
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.PageHeader1
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeader1
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeader1
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.PageHeader1
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.PageHeader1
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.PageHeader1
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.PageHeader1
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeader1
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeader1
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeader1
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeader1
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.Page1
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupHeaderBand1
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        'Text66
        '
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.Data1
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.Data1
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.Data1
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        'Text18
        '
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        'Text19
        '
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.Data1
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        'Text30
        '
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.GroupFooter1
        'Text31
        '
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.GroupFooter1
        'Text32
        '
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.GroupFooter1
        'Text33
        '
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.GroupFooter1
        'Text34
        '
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.GroupFooter1
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.GroupFooter1
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.GroupFooter1
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupFooter1
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.GroupFooter1
        'Text39
        '
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.GroupFooter1
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupFooter1
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.GroupFooter1
        'Text42
        '
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.GroupFooter1
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupFooter1
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.GroupFooter1
        'ReportSummary1
        '
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        'VerticalLine1
        '
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        'VerticalLine2
        '
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        'VerticalLine6
        '
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        'VerticalLine8
        '
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        'VerticalLine11
        '
        Me.VerticalLine11.Page = Me.Page1
        Me.VerticalLine11.Parent = Me.Page1
        'VerticalLine13
        '
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        'VerticalLine3
        '
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        'VerticalLine4
        '
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        'VerticalLine7
        '
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        'VerticalLine9
        '
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        'VerticalLine10
        '
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        'VerticalLine12
        '
        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        '
        'ReportWordsToEnd
        '
        AddHandler Me.GroupHeaderBand1.BeginRender, AddressOf Me.GroupHeaderBand1__BeginRender
        AddHandler Me.GroupHeaderBand1.EndRender, AddressOf Me.GroupHeaderBand1__EndRender
        AddHandler Me.Data1.Rendering, AddressOf Me.Data1__Rendering
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Me.Text31_Sum, Me.Text32_Sum, Me.Text33_Sum, Me.Text34_Sum, Me.Text35_Sum, Me.Text36_Sum, Me.Text37_Sum, Me.Text38_Sum, Me.Text39_Sum, Me.Text40_Sum, Me.Text41_Sum, Me.Text42_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text46, Me.Text27, Me.Text47, Me.Text55})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text4, Me.Text6, Me.Text8, Me.Text9, Me.Text7, Me.Text23, Me.Text24, Me.Text25, Me.Text26, Me.Text28, Me.Text29, Me.Text3, Me.Text11, Me.HorizontalLine5, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive7, Me.StartPointPrimitive9, Me.StartPointPrimitive10, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.EndPointPrimitive10, Me.EndPointPrimitive9, Me.EndPointPrimitive7, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive14, Me.EndPointPrimitive14})
        Me.GroupHeaderBand1.Components.Clear()
        Me.GroupHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text22})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text66, Me.Text5, Me.Text10, Me.Text12, Me.Text13, Me.Text14, Me.Text15, Me.Text16, Me.Text17, Me.Text18, Me.Text19, Me.Text21})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text30, Me.Text31, Me.Text32, Me.Text33, Me.Text34, Me.Text35, Me.Text36, Me.Text37, Me.Text38, Me.Text39, Me.Text40, Me.Text41, Me.Text42, Me.Text43, Me.HorizontalLinePrimitive1})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text20, Me.GroupHeaderBand1, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine6, Me.VerticalLine8, Me.VerticalLine11, Me.VerticalLine13, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine7, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine12, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA1", "SUMA1", "SUMA1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA2", "SUMA2", "SUMA2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA3", "SUMA3", "SUMA3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA4", "SUMA4", "SUMA4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA5", "SUMA5", "SUMA5", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA6", "SUMA6", "SUMA6", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA7", "SUMA7", "SUMA7", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA8", "SUMA8", "SUMA8", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA9", "SUMA9", "SUMA9", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA10", "SUMA10", "SUMA10", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA11", "SUMA11", "SUMA11", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMA12", "SUMA12", "SUMA12", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TIP", "TIP", "TIP", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_TIP", "DEN_TIP", "DEN_TIP", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORDINE", "ORDINE", "ORDINE", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN1", "SUMASEMN1", "SUMASEMN1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN2", "SUMASEMN2", "SUMASEMN2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN3", "SUMASEMN3", "SUMASEMN3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN4", "SUMASEMN4", "SUMASEMN4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN5", "SUMASEMN5", "SUMASEMN5", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN6", "SUMASEMN6", "SUMASEMN6", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN7", "SUMASEMN7", "SUMASEMN7", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN8", "SUMASEMN8", "SUMASEMN8", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN9", "SUMASEMN9", "SUMASEMN9", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN10", "SUMASEMN10", "SUMASEMN10", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN11", "SUMASEMN11", "SUMASEMN11", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SUMASEMN12", "SUMASEMN12", "SUMASEMN12", GetType(System.Nullable(Of Decimal)))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
#End Region

End Class
