Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Print

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    


#Region " StiReport Designer generated code - do not modify"
    Public Sub InitializeComponent2()
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 4.6, 0.34, 0.22)
        Me.Text43.Guid = "b7ba26b3ed594eb1a90d737720eddf1e"
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 4.6, 0.22, 0.23)
        Me.Text48.Guid = "f2e1020d19754f819a5f41aa9f597e51"
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 4.6, 0.87, 0.23)
        AddHandler Me.Text49.BeforePrint, AddressOf Me.Text49_Conditions
        Me.Text49.Guid = "971fe7ee31c646ccb3bafd3e4266add5"
        Me.Text49.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text49__GetValue)
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.95, 4.58, 5.3, 0.27)
        Me.Text50.Guid = "c171e96bd6e7489a875f09328692babe"
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text50__GetValue)
        Me.Text50.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text50.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text60
        '
        Me.Text60 = New Stimulsoft.Report.Components.StiText
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 4.88, 0.34, 0.2)
        Me.Text60.Guid = "12048b98f1e44db6829f838190a06d3a"
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text60__GetValue)
        Me.Text60.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text62
        '
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.71, 4.88, 0.22, 0.2)
        Me.Text62.Guid = "9f557be743044b1ebd2125cf3539cf95"
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text62__GetValue)
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text62.Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text63
        '
        Me.Text63 = New Stimulsoft.Report.Components.StiText
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 4.88, 0.87, 0.21)
        AddHandler Me.Text63.BeforePrint, AddressOf Me.Text63_Conditions
        Me.Text63.Guid = "2ac99d8867c244c2bd3851ad2972e850"
        Me.Text63.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text63__GetValue)
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text63.Interaction = Nothing
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text64
        '
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.96, 4.88, 5.3, 0.18)
        Me.Text64.Guid = "30a5de76f95f4605a3b352afce6d084b"
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
        Me.Text64.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Me.Text65 = New Stimulsoft.Report.Components.StiText
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 5.13, 0.34, 0.17)
        Me.Text65.Guid = "85650e93e57a47e3ad3ec3e76cba96b5"
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text66
        '
        Me.Text66 = New Stimulsoft.Report.Components.StiText
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.72, 5.13, 0.22, 0.21)
        Me.Text66.Guid = "3e013506c8de4dbbaec83dca92435a25"
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text67
        '
        Me.Text67 = New Stimulsoft.Report.Components.StiText
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 5.13, 0.87, 0.21)
        AddHandler Me.Text67.BeforePrint, AddressOf Me.Text67_Conditions
        Me.Text67.Guid = "705630b62dac49ffa632fa596b5fac91"
        Me.Text67.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text67__GetValue)
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text67.Interaction = Nothing
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text68
        '
        Me.Text68 = New Stimulsoft.Report.Components.StiText
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.97, 5.13, 5.3, 0.19)
        Me.Text68.Guid = "ecccc01cc9bd4c5f98ebb5e47cf65db0"
        Me.Text68.Name = "Text68"
        AddHandler Me.Text68.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text68__GetValue)
        Me.Text68.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text68.Interaction = Nothing
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text69
        '
        Me.Text69 = New Stimulsoft.Report.Components.StiText
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 5.71, 0.34, 0.18)
        Me.Text69.Guid = "b353580985e3416ab6bdfc904a54c1e6"
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text69__GetValue)
        Me.Text69.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text69.Interaction = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text70
        '
        Me.Text70 = New Stimulsoft.Report.Components.StiText
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.73, 5.7, 0.22, 0.19)
        Me.Text70.Guid = "8ee632a5ab894c5f9affc859f078758b"
        Me.Text70.Name = "Text70"
        AddHandler Me.Text70.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text70__GetValue)
        Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text70.Interaction = Nothing
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text71
        '
        Me.Text71 = New Stimulsoft.Report.Components.StiText
        Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 5.68, 0.87, 0.21)
        AddHandler Me.Text71.BeforePrint, AddressOf Me.Text71_Conditions
        Me.Text71.Guid = "b9d9205e4a3144f0844b21d127f7a89a"
        Me.Text71.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text71.Name = "Text71"
        AddHandler Me.Text71.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text71__GetValue)
        Me.Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text71.Interaction = Nothing
        Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text71.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text72
        '
        Me.Text72 = New Stimulsoft.Report.Components.StiText
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.98, 5.7, 5.3, 0.18)
        Me.Text72.Guid = "bdc36d762b9a4bd3b5bcff1cb456f3cf"
        Me.Text72.Name = "Text72"
        AddHandler Me.Text72.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text72__GetValue)
        Me.Text72.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text72.Interaction = Nothing
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text75
        '
        Me.Text75 = New Stimulsoft.Report.Components.StiText
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 5.38, 0.34, 0.17)
        Me.Text75.Guid = "2f5c64fe92134cdabab6fd49597129ff"
        Me.Text75.Name = "Text75"
        AddHandler Me.Text75.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text75__GetValue)
        Me.Text75.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text75.Interaction = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.73, 5.37, 0.25, 0.19)
        Me.Text76.Guid = "61f65039f897464ea6f5700e11e5de86"
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text76__GetValue)
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text77
        '
        Me.Text77 = New Stimulsoft.Report.Components.StiText
        Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 5.36, 0.87, 0.19)
        AddHandler Me.Text77.BeforePrint, AddressOf Me.Text77_Conditions
        Me.Text77.Guid = "76a5d8b4d03c4f278add8a1a086031f3"
        Me.Text77.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text77.Name = "Text77"
        AddHandler Me.Text77.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text77__GetValue)
        Me.Text77.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text77.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text77.Interaction = Nothing
        Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text77.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text78
        '
        Me.Text78 = New Stimulsoft.Report.Components.StiText
        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.97, 5.36, 5.3, 0.29)
        Me.Text78.Guid = "9c3a5044f38145428cdfdcb3247525cc"
        Me.Text78.Name = "Text78"
        AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
        Me.Text78.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text78.Interaction = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text79
        '
        Me.Text79 = New Stimulsoft.Report.Components.StiText
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.51, 5.93, 0.34, 0.18)
        Me.Text79.Guid = "9e74ab07f5024d0d8565b01ede6622a3"
        Me.Text79.Name = "Text79"
        AddHandler Me.Text79.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text79__GetValue)
        Me.Text79.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text79.Interaction = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.72, 5.93, 0.26, 0.18)
        Me.Text80.Guid = "0cae4f8e21c1406b8b9297d3e2eaadb6"
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text80__GetValue)
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text81
        '
        Me.Text81 = New Stimulsoft.Report.Components.StiText
        Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.98, 5.92, 5.3, 0.2)
        Me.Text81.Guid = "eb59ce06652949c7831984b0defdbc1c"
        Me.Text81.Name = "Text81"
        AddHandler Me.Text81.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text81__GetValue)
        Me.Text81.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text81.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text81.Interaction = Nothing
        Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 5.91, 0.87, 0.21)
        AddHandler Me.Text86.BeforePrint, AddressOf Me.Text86_Conditions
        Me.Text86.Guid = "0f99562e21b54db897273b63e03ae1d5"
        Me.Text86.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text86__GetValue)
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.Totals
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text86.Interaction = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive8
        '
        Me.HorizontalLinePrimitive8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.81, 6.43, 0.58, 0.01)
        Me.HorizontalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive8.Guid = "aecb6c0c89554a9eaf305eeb801549cd"
        Me.HorizontalLinePrimitive8.Name = "HorizontalLinePrimitive8"
        Me.HorizontalLinePrimitive8.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive8.Interaction = Nothing
        Me.HorizontalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive6
        '
        Me.HorizontalLinePrimitive6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 7.26, 2.3, 0.01)
        Me.HorizontalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive6.Guid = "7e251c0a35474f97b4d66269d3747fcd"
        Me.HorizontalLinePrimitive6.Name = "HorizontalLinePrimitive6"
        Me.HorizontalLinePrimitive6.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive6.Interaction = Nothing
        Me.HorizontalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive14
        '
        Me.HorizontalLinePrimitive14 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.93, 3.38, 0.8, 0.01)
        Me.HorizontalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive14.Guid = "87e8416bc1e34a21a1df55f5e7f22e72"
        Me.HorizontalLinePrimitive14.Name = "HorizontalLinePrimitive14"
        Me.HorizontalLinePrimitive14.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive14.Interaction = Nothing
        Me.HorizontalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive15
        '
        Me.HorizontalLinePrimitive15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 2.98, 1.55, 0.01)
        Me.HorizontalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive15.Guid = "04743fc138d048f59926ce364bdc3bb4"
        Me.HorizontalLinePrimitive15.Name = "HorizontalLinePrimitive15"
        Me.HorizontalLinePrimitive15.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive15.Interaction = Nothing
        Me.HorizontalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive16
        '
        Me.HorizontalLinePrimitive16 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.52, 2.32, 1.77, 0.01)
        Me.HorizontalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive16.Guid = "a4a1184a18a3460d8fa2ca22a8abd134"
        Me.HorizontalLinePrimitive16.Name = "HorizontalLinePrimitive16"
        Me.HorizontalLinePrimitive16.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive16.Interaction = Nothing
        Me.HorizontalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive17
        '
        Me.HorizontalLinePrimitive17 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.94, 2.31, 3.39, 0.01)
        Me.HorizontalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive17.Guid = "c811bbae7c44485f8b4b63109db7f209"
        Me.HorizontalLinePrimitive17.Name = "HorizontalLinePrimitive17"
        Me.HorizontalLinePrimitive17.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive17.Interaction = Nothing
        Me.HorizontalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive18
        '
        Me.HorizontalLinePrimitive18 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.46, 1.44, 2.04, 0.01)
        Me.HorizontalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive18.Guid = "7c054242ae5f4f93a9fb9f7fbf89199e"
        Me.HorizontalLinePrimitive18.Name = "HorizontalLinePrimitive18"
        Me.HorizontalLinePrimitive18.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive18.Interaction = Nothing
        Me.HorizontalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive21
        '
        Me.HorizontalLinePrimitive21 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.12, 1.97, 3.02, 0.01)
        Me.HorizontalLinePrimitive21.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive21.Guid = "da3cbcc47b5d4b28aba72f1f6e8a2dc9"
        Me.HorizontalLinePrimitive21.Name = "HorizontalLinePrimitive21"
        Me.HorizontalLinePrimitive21.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive21.Interaction = Nothing
        Me.HorizontalLinePrimitive21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive22
        '
        Me.HorizontalLinePrimitive22 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 2.16, 6.97, 0.01)
        Me.HorizontalLinePrimitive22.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive22.Guid = "cbc714b48e614677bf2b4c7230a4bc5c"
        Me.HorizontalLinePrimitive22.Name = "HorizontalLinePrimitive22"
        Me.HorizontalLinePrimitive22.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive22.Interaction = Nothing
        Me.HorizontalLinePrimitive22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive23
        '
        Me.HorizontalLinePrimitive23 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.8, 1.97, 1.11, 0.01)
        Me.HorizontalLinePrimitive23.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive23.Guid = "c1ff6719ce8647999efdcdab4fff01df"
        Me.HorizontalLinePrimitive23.Name = "HorizontalLinePrimitive23"
        Me.HorizontalLinePrimitive23.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive23.Interaction = Nothing
        Me.HorizontalLinePrimitive23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.91, 3.7, 0.8, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Guid = "aac633489d4d458cbfb36cee687cc279"
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.92, 4.04, 0.8, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Guid = "25b2cd57a2844428b65367f81fb85f33"
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 4.52, 0.8, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "4d2154b39d844eae9f6771ac6e37a6ac"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 4.78, 0.8, 0.01)
        Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive4.Guid = "5b7b9347ec1a4cdca0789f472ee16e60"
        Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
        Me.HorizontalLinePrimitive4.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive4.Interaction = Nothing
        Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 5.07, 0.8, 0.01)
        Me.HorizontalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive5.Guid = "c6d0177888e34d7594717cddd35a2d75"
        Me.HorizontalLinePrimitive5.Name = "HorizontalLinePrimitive5"
        Me.HorizontalLinePrimitive5.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive5.Interaction = Nothing
        Me.HorizontalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 5.31, 0.8, 0.01)
        Me.HorizontalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive7.Guid = "b20641f85185408cbf63f323026663e7"
        Me.HorizontalLinePrimitive7.Name = "HorizontalLinePrimitive7"
        Me.HorizontalLinePrimitive7.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive7.Interaction = Nothing
        Me.HorizontalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive9
        '
        Me.HorizontalLinePrimitive9 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.9, 5.53, 0.8, 0.01)
        Me.HorizontalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive9.Guid = "f4df9c91aa964eb48113cdff249bee1b"
        Me.HorizontalLinePrimitive9.Name = "HorizontalLinePrimitive9"
        Me.HorizontalLinePrimitive9.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive9.Interaction = Nothing
        Me.HorizontalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive10
        '
        Me.HorizontalLinePrimitive10 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.92, 5.86, 0.8, 0.01)
        Me.HorizontalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive10.Guid = "913b4af53edd4ae9abc1977d1a15023a"
        Me.HorizontalLinePrimitive10.Name = "HorizontalLinePrimitive10"
        Me.HorizontalLinePrimitive10.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive10.Interaction = Nothing
        Me.HorizontalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive11
        '
        Me.HorizontalLinePrimitive11 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.92, 6.09, 0.8, 0.01)
        Me.HorizontalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive11.Guid = "b0f889698d2742a9b0ee56c83cb9a65c"
        Me.HorizontalLinePrimitive11.Name = "HorizontalLinePrimitive11"
        Me.HorizontalLinePrimitive11.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive11.Interaction = Nothing
        Me.HorizontalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Anexa_10
        '
        Me.Anexa_10.Guid = Nothing
        Me.Anexa_10.Interaction = Nothing
        '
        'PageFooter1
        '
        Me.PageFooter1 = New Stimulsoft.Report.Components.StiPageFooterBand
        Me.PageFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 10.61, 7.49, 0.3)
        Me.PageFooter1.Name = "PageFooter1"
        Me.PageFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.PageFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.04, 2.05, 0.2)
        Me.Text44.Guid = "57d28bdc06294367a51d1585bb8e618e"
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.41, 0.04, 1.96, 0.15)
        Me.Text45.Guid = "73839d95f4d14b5682f1a8e2b73881b5"
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'PageFooter1
        '
        Me.PageFooter1.Guid = Nothing
        Me.PageFooter1.Interaction = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 7.76, 7.49, 0.58)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.73, 0.03, 1.42, 0.21)
        Me.Text1.Guid = "24d914e264364cddabea1b632bc97652"
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.78, 0.03, 1.82, 0.22)
        Me.Text8.Guid = "c9652fbee02541ffb3c81ac536f6e18f"
        Me.Text8.Name = "Text8"
        AddHandler Me.Text8.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text8__GetValue)
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text73
        '
        Me.Text73 = New Stimulsoft.Report.Components.StiText
        Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.26, 2.83, 0.2)
        Me.Text73.Guid = "d69c51248e624b9280c532ab01e6293b"
        Me.Text73.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text73.Name = "Text73"
        AddHandler Me.Text73.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text73__GetValue)
        Me.Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text73.Interaction = Nothing
        Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text74
        '
        Me.Text74 = New Stimulsoft.Report.Components.StiText
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.35, 0.26, 2.83, 0.2)
        Me.Text74.Guid = "68dbcf4a93f5439cb13111fd5478d6c9"
        Me.Text74.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text74.Name = "Text74"
        AddHandler Me.Text74.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text74__GetValue)
        Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text74.Interaction = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive19
        '
        Me.HorizontalLinePrimitive19 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.34, 0.48, 2.88, 0.01)
        Me.HorizontalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive19.Guid = "b0dae29640ed46aa946ffda22a846c40"
        Me.HorizontalLinePrimitive19.Name = "HorizontalLinePrimitive19"
        Me.HorizontalLinePrimitive19.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive19.Interaction = Nothing
        Me.HorizontalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive20
        '
        Me.HorizontalLinePrimitive20 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.49, 2.83, 0.01)
        Me.HorizontalLinePrimitive20.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive20.Guid = "2fd76bb86687411db92345ad81e92f63"
        Me.HorizontalLinePrimitive20.Name = "HorizontalLinePrimitive20"
        Me.HorizontalLinePrimitive20.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive20.Interaction = Nothing
        Me.HorizontalLinePrimitive20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.39, 0.39, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 75.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        '
        'PrinterSettings
        '
        Me.PrinterSettings = Me.Report_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.Anexa_10.Page = Me.Page1
        Me.Anexa_10.Parent = Me.Page1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Anexa_10
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.Anexa_10
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.Anexa_10
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Anexa_10
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.Anexa_10
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Anexa_10
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.Anexa_10
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.Anexa_10
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Anexa_10
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Anexa_10
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.Anexa_10
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.Anexa_10
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.Anexa_10
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.Anexa_10
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Anexa_10
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.Anexa_10
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Anexa_10
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Anexa_10
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.Anexa_10
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.Anexa_10
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.Anexa_10
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Anexa_10
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Anexa_10
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.Anexa_10
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.Anexa_10
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Anexa_10
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.Anexa_10
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Anexa_10
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Anexa_10
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Anexa_10
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Anexa_10
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.Anexa_10
        Me.Text83.Page = Me.Page1
        Me.Text83.Parent = Me.Anexa_10
        Me.Text84.Page = Me.Page1
        Me.Text84.Parent = Me.Anexa_10
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Anexa_10
        Me.Text85.Page = Me.Page1
        Me.Text85.Parent = Me.Anexa_10
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.Anexa_10
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.Anexa_10
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.Anexa_10
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Anexa_10
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Anexa_10
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.Anexa_10
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.Anexa_10
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.Anexa_10
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.Anexa_10
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.Anexa_10
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.Anexa_10
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Anexa_10
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Anexa_10
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.Anexa_10
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.Anexa_10
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.Anexa_10
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.Anexa_10
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Anexa_10
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.Anexa_10
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Anexa_10
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.Anexa_10
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.Anexa_10
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.Anexa_10
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.Anexa_10
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.Anexa_10
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Anexa_10
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.Anexa_10
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Anexa_10
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.Anexa_10
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.Anexa_10
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.Anexa_10
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.Anexa_10
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.Anexa_10
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.Anexa_10
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.Anexa_10
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.Anexa_10
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.Anexa_10
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.Anexa_10
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.Anexa_10
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.Anexa_10
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.Anexa_10
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.Anexa_10
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.Anexa_10
        Me.Text86.Page = Me.Page1
        Me.Text86.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive8.Page = Me.Page1
        Me.HorizontalLinePrimitive8.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive6.Page = Me.Page1
        Me.HorizontalLinePrimitive6.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive14.Page = Me.Page1
        Me.HorizontalLinePrimitive14.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive15.Page = Me.Page1
        Me.HorizontalLinePrimitive15.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive16.Page = Me.Page1
        Me.HorizontalLinePrimitive16.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive17.Page = Me.Page1
        Me.HorizontalLinePrimitive17.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive18.Page = Me.Page1
        Me.HorizontalLinePrimitive18.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive21.Page = Me.Page1
        Me.HorizontalLinePrimitive21.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive22.Page = Me.Page1
        Me.HorizontalLinePrimitive22.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive23.Page = Me.Page1
        Me.HorizontalLinePrimitive23.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive7.Page = Me.Page1
        Me.HorizontalLinePrimitive7.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive9.Page = Me.Page1
        Me.HorizontalLinePrimitive9.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive10.Page = Me.Page1
        Me.HorizontalLinePrimitive10.Parent = Me.Anexa_10
        Me.HorizontalLinePrimitive11.Page = Me.Page1
        Me.HorizontalLinePrimitive11.Parent = Me.Anexa_10
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text45.Page = Me.Page1
        Me.InitializeComponent3()
    End Sub
#End Region
    End Class   
