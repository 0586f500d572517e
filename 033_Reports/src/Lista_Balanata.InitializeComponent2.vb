Imports System.Drawing
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Lista_Balanata
    Inherits Stimulsoft.Report.StiReport

#Region " StiReport Designer generated code - do not modify"

    Public Sub InitializeComponent2()

        '
        'txtCont2
        '
        Me.txtCont2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtCont2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtCont2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCont2.Interaction = Nothing
        Me.txtCont2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtCont2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtCont2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText()
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, 0, 1, 0.2)
        AddHandler Me.Text18.BeforePrint, New System.EventHandler(AddressOf Me.Text18_Conditions)
        Me.Text18.Guid = "a9fd73b4ff834dd4b70bd11a8594cbaf"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText()
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.29, 0, 1, 0.2)
        AddHandler Me.Text19.BeforePrint, New System.EventHandler(AddressOf Me.Text19_Conditions)
        Me.Text19.Guid = "924ced40540c4d4cb6a91c6dd46965eb"
        Me.Text19.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8)
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText()
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.35, 0, 0.94, 0.2)
        AddHandler Me.Text31.BeforePrint, New System.EventHandler(AddressOf Me.Text31_Conditions)
        Me.Text31.Guid = "56e897e4f5d74478afeb42c04294013a"
        Me.Text31.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8)
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text32
        '
        Me.Text32 = New Stimulsoft.Report.Components.StiText()
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.41, 0, 0.88, 0.2)
        AddHandler Me.Text32.BeforePrint, New System.EventHandler(AddressOf Me.Text32_Conditions)
        Me.Text32.Guid = "f123a28cefa94a6898721d9e3276cadd"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text32__GetValue)
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Arial", 8)
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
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
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 2.91, 11, 0.24)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.03, 10.74, 0.2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0, 2.1, 0.15)
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text21.Guid = Nothing
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText()
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.01, 0.93, 0.2)
        Me.Text36.Guid = "4cb39acd4d7d45ba94df3717b9fc2f25"
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text36__GetValue)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.14, 0.01, 1, 0.2)
        Me.Text37.Guid = "5a5108197baf43e0870e2b5dca5e76df"
        Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text38
        '
        Me.Text38 = New Stimulsoft.Report.Components.StiText()
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.14, 0.01, 1, 0.2)
        Me.Text38.Guid = "cbed18ffe10145c58c559a6d8f64d746"
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text38__GetValue)
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text39
        '
        Me.Text39 = New Stimulsoft.Report.Components.StiText()
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.14, 0.01, 0.98, 0.2)
        Me.Text39.Guid = "f2050bebf75b47edaecad3a6a67d0259"
        Me.Text39.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text39.Name = "Text39"
        AddHandler Me.Text39.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text39__GetValue)
        Me.Text39.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text39.Interaction = Nothing
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText()
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.14, 0.01, 1, 0.2)
        Me.Text40.Guid = "bf2ee28d2c014c0c8428f0c0a781aee8"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText()
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.22, 0, 0.92, 0.2)
        Me.Text49.Guid = "fa6987047f0a4f71a03778049cadf6b1"
        Me.Text49.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text49__GetValue)
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0, 0.94, 0.2)
        Me.Text48.Guid = "62ef36811917445cb8d1ca3bb36ab03d"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text35
        '
        Me.Text35 = New Stimulsoft.Report.Components.StiText()
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.21, 0.01, 1, 0.2)
        Me.Text35.Guid = "e46b50ce22f14ca28ecf76eff34c954d"
        Me.Text35.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text35__GetValue)
        Me.Text35.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.45, 11, 1.03)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Panel2
        '
        Me.Panel2 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.03, 10.74, 0.2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0, 1.6, 0.2)
        Me.Text33.Guid = "fe751eb7195b4a0199d85170afccc2dd"
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text34
        '
        Me.Text34 = New Stimulsoft.Report.Components.StiText()
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.01, 0, 1.22, 0.2)
        Me.Text34.Guid = "868e7ed61ac04a159ab4a3c0b197c175"
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text34__GetValue)
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText()
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.23, 0, 0.9, 0.2)
        Me.Text41.Guid = "a0c31e54eca0409ca95fd1a042819810"
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text41__GetValue)
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText()
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.12, 0.01, 1.02, 0.2)
        Me.Text42.Guid = "6060976c42b849389d4f90d7b49c75c8"
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText()
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.14, 0.01, 1, 0.2)
        Me.Text43.Guid = "0644af2f1bcc4798b63a797d335c9369"
        Me.Text43.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.14, 0.01, 0.99, 0.2)
        Me.Text44.Guid = "4f179f7dc1b8441baa108cc24be54a6d"
        Me.Text44.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text45
        '
        Me.Text45 = New Stimulsoft.Report.Components.StiText()
        Me.Text45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.14, 0.01, 1, 0.2)
        Me.Text45.Guid = "cfb6bd47b11c4d63812012f41c886bc8"
        Me.Text45.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text45.Name = "Text45"
        AddHandler Me.Text45.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text45__GetValue)
        Me.Text45.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text45.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text45.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text45.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text45.Interaction = Nothing
        Me.Text45.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text45.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text45.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text45.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Panel2.Guid = Nothing
        Me.Panel2.Interaction = Nothing
        '
        'Text154
        '
        Me.Text154 = New Stimulsoft.Report.Components.StiText()
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.18, 0.73, 2.99, 0.18)
        Me.Text154.Guid = "92cc494b42fd43fab5080ec0be60db20"
        Me.Text154.Name = "Text154"
        AddHandler Me.Text154.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text154__GetValue)
        Me.Text154.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.Font = New System.Drawing.Font("Arial", 8)
        Me.Text154.Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text155
        '
        Me.Text155 = New Stimulsoft.Report.Components.StiText()
        Me.Text155.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.3, 0.74, 2.81, 0.18)
        Me.Text155.Guid = "060ee36ab2644b47b0472a2b0709398d"
        Me.Text155.Name = "Text155"
        AddHandler Me.Text155.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text155__GetValue)
        Me.Text155.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text155.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text155.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text155.Font = New System.Drawing.Font("Arial", 8)
        Me.Text155.Interaction = Nothing
        Me.Text155.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text155.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text155.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.18, 0.76, 2.5, 0.17)
        Me.Text54.Guid = "3df29a0d411d48c3ac6a7250914251d8"
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 8)
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText()
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.35, 0.02, 0.94, 0.2)
        Me.Text53.Guid = "ac72c119084b4007a9b5d4b4dbb42121"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text53__GetValue)
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText()
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.39, 0.02, 0.9, 0.2)
        Me.Text52.Guid = "abba92c671284ba69e738dc1e3f2b6bf"
        Me.Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.32, 0.01, 0.4)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "985d807649ee4f46938281f2c7521a43"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 1.32, 0.01, 0.4)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "21ab6bddaced4be1826f7b9e25d3ec9d"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.53, 1.32, 0.01, 0.39)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "92b2e661a1c4435eb155d5d77031b07a"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine8
        '
        Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.28, 1.32, 0.01, 0.4)
        Me.VerticalLine8.Color = System.Drawing.Color.Black
        Me.VerticalLine8.Guid = "11ab573590eb4194be42e801ecb10786"
        Me.VerticalLine8.Name = "VerticalLine8"
        Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8.Interaction = Nothing
        Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine11
        '
        Me.VerticalLine11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 1.32, 0.01, 0.4)
        Me.VerticalLine11.Color = System.Drawing.Color.Black
        Me.VerticalLine11.Guid = "eca2fcda93d44662a176bd7e53806714"
        Me.VerticalLine11.Name = "VerticalLine11"
        Me.VerticalLine11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine11.Interaction = Nothing
        Me.VerticalLine11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine13
        '
        Me.VerticalLine13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.3, 1.32, 0.01, 0.4)
        Me.VerticalLine13.Color = System.Drawing.Color.Black
        Me.VerticalLine13.Guid = "107c42160d704165b60556cc740a9804"
        Me.VerticalLine13.Name = "VerticalLine13"
        Me.VerticalLine13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine13.Interaction = Nothing
        Me.VerticalLine13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 1.32, 0.01, 0.4)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "3043739fb7ba40f698b30407d5d805c2"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.9, 1.32, 0.01, 0.4)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "e04096b218724438ace301c47de96849"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine7
        '
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.37, 1.52, 0.01, 0.2)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "88bef85b76394a6dbb0da5cfc97b47e0"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine9
        '
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 1.52, 0.01, 0.2)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "cd2db2b6a9f34405bca1ee60df8fba2d"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine10
        '
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.3, 1.52, 0.01, 0.2)
        Me.VerticalLine10.Color = System.Drawing.Color.Black
        Me.VerticalLine10.Guid = "e1c19211beae462487b72a6e8836e272"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine12
        '
        Me.VerticalLine12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.3, 1.52, 0.01, 0.2)
        Me.VerticalLine12.Color = System.Drawing.Color.Black
        Me.VerticalLine12.Guid = "1715de5c4ce44d779c58063294445ba8"
        Me.VerticalLine12.Name = "VerticalLine12"
        Me.VerticalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine12.Interaction = Nothing
        Me.VerticalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.3, 0.39, 0.09, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Lista_Balanta_PrinterSettings
        '
        Me.Lista_Balanta_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        Me.PrinterSettings = Me.Lista_Balanta_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportTitle1
        '
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        '
        'Text55
        '
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportTitle1
        '
        'Text59
        '
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.ReportTitle1
        '
        'Text60
        '
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.ReportTitle1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportTitle1
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.ReportTitle1
        '
        'PageFooter1
        '
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        '
        'Text50
        '
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        '
        'Text51
        '
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        '
        'Text56
        '
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.PageFooter1
        '
        'PageHeader1
        '
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.PageHeader1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.PageHeader1
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.PageHeader1
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.PageHeader1
        '
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.PageHeader1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.PageHeader1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.PageHeader1
        '
        'Text23
        '
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.PageHeader1
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.PageHeader1
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.PageHeader1
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        '
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        '
        'Text30
        '
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.PageHeader1
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        '
        'HorizontalLine5
        '
        Me.HorizontalLine5.Page = Me.Page1
        Me.HorizontalLine5.Parent = Me.PageHeader1
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.PageHeader1
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeader1
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeader1
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.PageHeader1
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.PageHeader1
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.PageHeader1
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.PageHeader1
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.PageHeader1
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'txtCont
        '
        Me.txtCont.Page = Me.Page1
        Me.txtCont.Parent = Me.Data1
        '
        'txtDencont
        '
        Me.txtDencont.Page = Me.Page1
        Me.txtDencont.Parent = Me.Data1
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Data1
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        '
        'txtCont2
        '
        Me.txtCont2.Page = Me.Page1
        Me.txtCont2.Parent = Me.Data1
        '
        'Text18
        '
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        '
        'Text19
        '
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        '
        'Text31
        '
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1
        '
        'Text32
        '
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.Data1
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        '
        'Panel1
        '
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupFooter1
        '
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.Panel1
        '
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.Panel1
        '
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.Panel1
        '
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Panel1
        '
        'Text39
        '
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Panel1
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Panel1
        '
        'Text49
        '
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.Panel1
        '
        'Text48
        '
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.Panel1
        '
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Panel1
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        '
        'Panel2
        '
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.ReportSummary1
        '
        'Text33
        '
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.Panel2
        '
        'Text34
        '
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.Panel2
        '
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Panel2
        '
        'Text42
        '
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Panel2
        '
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.Panel2
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.Panel2
        '
        'Text45
        '
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Panel2
        '
        'Text154
        '
        Me.Text154.Page = Me.Page1
        Me.Text154.Parent = Me.ReportSummary1
        '
        'Text155
        '
        Me.Text155.Page = Me.Page1
        Me.Text155.Parent = Me.ReportSummary1
        '
        'Text54
        '
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.ReportSummary1
        '
        'Text53
        '
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.ReportSummary1
        '
        'Text52
        '
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.ReportSummary1
        '
        'VerticalLine1
        '
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        '
        'VerticalLine2
        '
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        '
        'VerticalLine6
        '
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        '
        'VerticalLine8
        '
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        '
        'VerticalLine11
        '
        Me.VerticalLine11.Page = Me.Page1
        Me.VerticalLine11.Parent = Me.Page1
        '
        'VerticalLine13
        '
        Me.VerticalLine13.Page = Me.Page1
        Me.VerticalLine13.Parent = Me.Page1
        '
        'VerticalLine3
        '
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        '
        'VerticalLine4
        '
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        '
        'VerticalLine7
        '
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        '
        'VerticalLine9
        '
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        '
        'VerticalLine10
        '
        Me.VerticalLine10.Page = Me.Page1
        Me.VerticalLine10.Parent = Me.Page1
        '
        'VerticalLine12
        '
        Me.VerticalLine12.Page = Me.Page1
        Me.VerticalLine12.Parent = Me.Page1
        '
        'GroupHeader1
        '
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        '
        'Data1
        '
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        '
        'Lista_BalantaWordsToEnd
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_BalantaWordsToEnd__EndRender)
        '
        'Lista_Balanta
        '
        Me.AggregateFunctions = New Object() {Text36_Sum, Text37_Sum, Text38_Sum, Text39_Sum, Text40_Sum, Text49_Sum, Text48_Sum, Text35_Sum, Text34_Sum, Text41_Sum, Text42_Sum, Text43_Sum, Text44_Sum, Text45_Sum, Text53_Sum, Text52_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text46, Me.Text27, Me.Text47, Me.Text55, Me.Text59, Me.Text60, Me.Text1, Me.Text12})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51, Me.Text56})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text6, Me.Text8, Me.Text9, Me.Text11, Me.Text22, Me.Text5, Me.Text10, Me.Text7, Me.Text23, Me.Text24, Me.Text25, Me.Text26, Me.Text28, Me.Text29, Me.Text30, Me.Text20, Me.HorizontalLine5, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.HorizontalLine2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive7, Me.StartPointPrimitive9, Me.StartPointPrimitive10, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.EndPointPrimitive10, Me.EndPointPrimitive9, Me.EndPointPrimitive7})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.txtCont, Me.txtDencont, Me.Text13, Me.Text14, Me.Text15, Me.Text16, Me.txtCont2, Me.Text18, Me.Text19, Me.Text31, Me.Text32})
        Me.Panel1.Components.Clear()
        Me.Panel1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text36, Me.Text37, Me.Text38, Me.Text39, Me.Text40, Me.Text49, Me.Text48, Me.Text35})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel1})
        Me.Panel2.Components.Clear()
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text33, Me.Text34, Me.Text41, Me.Text42, Me.Text43, Me.Text44, Me.Text45})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2, Me.Text154, Me.Text155, Me.Text54, Me.Text53, Me.Text52})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.ReportSummary1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine6, Me.VerticalLine8, Me.VerticalLine11, Me.VerticalLine13, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine7, Me.VerticalLine9, Me.VerticalLine10, Me.VerticalLine12})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CONT", "CONT", "CONT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DB_I", "DB_I", "DB_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CR_I", "CR_I", "CR_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DB_R", "DB_R", "DB_R", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CR_R", "CR_R", "CR_R", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TOT", "TOT", "TOT", GetType(Integer))})
        Me.DataSources.Add(Me.wtbl)

    End Sub

#End Region

End Class
