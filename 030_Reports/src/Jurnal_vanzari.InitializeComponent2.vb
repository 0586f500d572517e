Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.ComponentModel
Imports System.Drawing.Printing

Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport

#Region "StiReport Designer generated code - do not modify"

    Sub InitializeComponent2()
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8)
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText()
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.53, 0.57, 0.16)
        Me.Text41.Guid = "bd4f59f014454fadbe7c4909627db8d6"
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text41__GetValue)
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text41.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8)
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText()
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.8, 0.52, 0.53, 0.16)
        Me.Text42.Guid = "b22571b9db764269a22c1789f7bf606a"
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text42.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8)
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 0.94, 0.58, 0.34)
        Me.Text13.Guid = "af99e9bf5f6d465d8bc982628a32f1b2"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text13.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8)
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Me.Text55 = New Stimulsoft.Report.Components.StiText()
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.22, 0.77, 0.74, 0.13)
        Me.Text55.Guid = "b5c3580761214e20981b3074bc5a8605"
        Me.Text55.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text55__GetValue)
        Me.Text55.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text55.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text88
        '
        Me.Text88 = New Stimulsoft.Report.Components.StiText()
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 1.04, 0.75, 0.24)
        Me.Text88.Guid = "09b3cfeb6b8543c781233f6697a34c0d"
        Me.Text88.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text88.Name = "Text88"
        AddHandler Me.Text88.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text88__GetValue)
        Me.Text88.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text88.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text88.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Arial", 8)
        Me.Text88.Interaction = Nothing
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text78
        '
        Me.Text78 = New Stimulsoft.Report.Components.StiText()
        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.35, 0.13, 1.15, 0.15)
        Me.Text78.Guid = "85ca07e443bc4d3e9788fc303883ba65"
        Me.Text78.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text78.Name = "Text78"
        AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
        Me.Text78.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text78.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Arial", 8)
        Me.Text78.Interaction = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text81
        '
        Me.Text81 = New Stimulsoft.Report.Components.StiText()
        Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.77, 0.74, 0.57, 0.16)
        Me.Text81.Guid = "15cfa874b1e14456887eb3b63fd01965"
        Me.Text81.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text81.Name = "Text81"
        AddHandler Me.Text81.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text81__GetValue)
        Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text81.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text81.Font = New System.Drawing.Font("Arial", 8)
        Me.Text81.Interaction = Nothing
        Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text84
        '
        Me.Text84 = New Stimulsoft.Report.Components.StiText()
        Me.Text84.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 0.06, 0.3, 0.26)
        Me.Text84.Guid = "464fd2a4fcf446479e55783a76037121"
        Me.Text84.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text84.Name = "Text84"
        AddHandler Me.Text84.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text84__GetValue)
        Me.Text84.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text84.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text84.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text84.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text84.Font = New System.Drawing.Font("Arial", 8)
        Me.Text84.Interaction = Nothing
        Me.Text84.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text84.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text84.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text85
        '
        Me.Text85 = New Stimulsoft.Report.Components.StiText()
        Me.Text85.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.52, 0.02, 0.72, 0.3)
        Me.Text85.Guid = "c8b47163db5541a8a60e4e2b1bc81edb"
        Me.Text85.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text85.Name = "Text85"
        AddHandler Me.Text85.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text85__GetValue)
        Me.Text85.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text85.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text85.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text85.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text85.Font = New System.Drawing.Font("Arial", 8)
        Me.Text85.Interaction = Nothing
        Me.Text85.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text85.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text85.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText()
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.48, 0.73, 2.22, 0.51)
        Me.Text86.Guid = "7c5354dc6496489190bde3f3109fd9aa"
        Me.Text86.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text86__GetValue)
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text86.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Arial", 8)
        Me.Text86.Interaction = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text87
        '
        Me.Text87 = New Stimulsoft.Report.Components.StiText()
        Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.53, 0.33, 0.72, 0.44)
        Me.Text87.Guid = "9da3b3719bf74c768e10bf994bab3b2c"
        Me.Text87.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text87.Name = "Text87"
        AddHandler Me.Text87.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text87__GetValue)
        Me.Text87.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text87.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text87.Font = New System.Drawing.Font("Arial", 8)
        Me.Text87.Interaction = Nothing
        Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text91
        '
        Me.Text91 = New Stimulsoft.Report.Components.StiText()
        Me.Text91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15, 0.31, 0.4, 1.01)
        Me.Text91.Guid = "7598ee01546148bab01a1835ae7b0801"
        Me.Text91.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text91.Name = "Text91"
        AddHandler Me.Text91.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text91__GetValue)
        Me.Text91.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text91.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text91.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text91.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text91.Font = New System.Drawing.Font("Arial", 8)
        Me.Text91.Interaction = Nothing
        Me.Text91.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text91.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text91.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text92
        '
        Me.Text92 = New Stimulsoft.Report.Components.StiText()
        Me.Text92.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.26, 0.02, 0.62, 0.3)
        Me.Text92.Guid = "4ac0be41bb074c34b2edaf8a98e1d232"
        Me.Text92.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text92.Name = "Text92"
        AddHandler Me.Text92.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text92__GetValue)
        Me.Text92.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text92.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text92.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text92.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text92.Font = New System.Drawing.Font("Arial", 8)
        Me.Text92.Interaction = Nothing
        Me.Text92.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text92.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text92.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text108
        '
        Me.Text108 = New Stimulsoft.Report.Components.StiText()
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.95, 0.33, 0.7, 0.44)
        Me.Text108.Guid = "15beed020abb4e93bce057ba4b24e172"
        Me.Text108.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text108.Name = "Text108"
        AddHandler Me.Text108.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text108__GetValue)
        Me.Text108.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text108.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 8)
        Me.Text108.Interaction = Nothing
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText()
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.32, 1.26, 2.31, 0.16)
        Me.Text111.Guid = "a2792a9a49da470ab7bb9dcf12425e5c"
        Me.Text111.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text111.Name = "Text111"
        AddHandler Me.Text111.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text111__GetValue)
        Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text111.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 8)
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text117
        '
        Me.Text117 = New Stimulsoft.Report.Components.StiText()
        Me.Text117.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.94, 0.02, 0.72, 0.3)
        Me.Text117.Guid = "eb5fc52868a7458b9ccf48f2e0f9fb86"
        Me.Text117.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text117.Name = "Text117"
        AddHandler Me.Text117.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text117__GetValue)
        Me.Text117.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text117.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text117.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text117.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text117.Font = New System.Drawing.Font("Arial", 8)
        Me.Text117.Interaction = Nothing
        Me.Text117.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text117.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text117.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text90
        '
        Me.Text90 = New Stimulsoft.Report.Components.StiText()
        Me.Text90.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.3, 0.32, 0.62, 0.44)
        Me.Text90.Guid = "49d50df13b3047e3a059ae2499fc0ce5"
        Me.Text90.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text90.Name = "Text90"
        AddHandler Me.Text90.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text90__GetValue)
        Me.Text90.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text90.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text90.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text90.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text90.Font = New System.Drawing.Font("Arial", 8)
        Me.Text90.Interaction = Nothing
        Me.Text90.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text90.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text90.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text134
        '
        Me.Text134 = New Stimulsoft.Report.Components.StiText()
        Me.Text134.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, 0.05, 0.4, 0.23)
        Me.Text134.Guid = "5517fca25d7f414c9c6be6169031cc55"
        Me.Text134.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text134.Name = "Text134"
        AddHandler Me.Text134.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text134__GetValue)
        Me.Text134.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text134.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text134.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text134.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text134.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text134.Interaction = Nothing
        Me.Text134.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text134.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text134.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel3
        '
        Me.Panel3 = New Stimulsoft.Report.Components.StiPanel()
        Me.Panel3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.3, 0.08, 0.24, 0.16)
        Me.Panel3.Guid = "b29de603d25f46079647790a15b94113"
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.LightGray)
        Me.Panel3.Interaction = Nothing
        '
        'Text135
        '
        Me.Text135 = New Stimulsoft.Report.Components.StiText()
        Me.Text135.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.33, 0.05, 0.2, 0.23)
        Me.Text135.Guid = "d1133f2caafd489ba74ed8c94843c758"
        Me.Text135.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text135.Name = "Text135"
        AddHandler Me.Text135.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text135__GetValue)
        Me.Text135.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text135.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text135.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text135.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text135.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text135.Interaction = Nothing
        Me.Text135.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text135.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text135.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 1.44, 0, 0)
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.EndPointPrimitive21.Guid = Nothing
        Me.EndPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 0.53, 0, 0)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 1.44, 0, 0)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.03, 0, 0)
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.44, 0, 0)
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.EndPointPrimitive16.Guid = Nothing
        Me.EndPointPrimitive16.Interaction = Nothing
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.03, 10.96, 0.01)
        Me.HorizontalLine8.Color = System.Drawing.Color.Black
        Me.HorizontalLine8.Guid = "f132f4702b5a45549e386c108beb892d"
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine8.Interaction = Nothing
        Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 1.44, 0, 0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "7d0763590a8e461a95db1200ea466771"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 0.52, 1.8, 0.01)
        Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
        Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive4.Guid = Nothing
        Me.HorizontalLinePrimitive4.Interaction = Nothing
        Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 0.03, 0, 0)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "38fd19959e81439dbf3b8d78385ca55c"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 1.44, 0, 0)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "38fd19959e81439dbf3b8d78385ca55c"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 0.03, 0, 0)
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "21b25bce5a07479a90257bd47813a459"
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 1.44, 0, 0)
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "21b25bce5a07479a90257bd47813a459"
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.04, 0, 0)
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "42488b1c579043f5bab022488b21335c"
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 1.44, 0, 0)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "42488b1c579043f5bab022488b21335c"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.03, 0, 0)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "15cdb3c41488450b9f1424784be80025"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 1.44, 0, 0)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "15cdb3c41488450b9f1424784be80025"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.67, 0.04, 0, 0)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "35872dc370144433bacc303debe0b6b0"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.67, 1.44, 0, 0)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "35872dc370144433bacc303debe0b6b0"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 0.03, 0, 0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "50aa88603f6145f1a0dffc4c0c2fbca3"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 1.44, 0, 0)
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "50aa88603f6145f1a0dffc4c0c2fbca3"
        Me.EndPointPrimitive22.Guid = Nothing
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.27, 10.96, 0.01)
        Me.HorizontalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive5.Guid = "25ec9bd43a0a4f5389ddad9d796d2219"
        Me.HorizontalLinePrimitive5.Name = "HorizontalLinePrimitive5"
        Me.HorizontalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive5.Interaction = Nothing
        Me.HorizontalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive33
        '
        Me.StartPointPrimitive33 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 0.03, 0, 0)
        Me.StartPointPrimitive33.Name = "StartPointPrimitive33"
        Me.StartPointPrimitive33.ReferenceToGuid = "6e0c2adb3bd74ca199070216ac9614d4"
        Me.StartPointPrimitive33.Guid = Nothing
        Me.StartPointPrimitive33.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 1.44, 0, 0)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "6e0c2adb3bd74ca199070216ac9614d4"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'HorizontalLinePrimitive14
        '
        Me.HorizontalLinePrimitive14 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 0.52, 1.86, 0.01)
        Me.HorizontalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive14.Name = "HorizontalLinePrimitive14"
        Me.HorizontalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive14.Guid = Nothing
        Me.HorizontalLinePrimitive14.Interaction = Nothing
        Me.HorizontalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive16
        '
        Me.HorizontalLinePrimitive16 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.28, 1.47, 0.01)
        Me.HorizontalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive16.Name = "HorizontalLinePrimitive16"
        Me.HorizontalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive16.Guid = Nothing
        Me.HorizontalLinePrimitive16.Interaction = Nothing
        Me.HorizontalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.35, 0.03, 0, 0)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "ad42cae719424183a76cf1a53b1657fd"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.35, 1.43, 0, 0)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "ad42cae719424183a76cf1a53b1657fd"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.94, 0.29, 0, 0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "2097a7a45bd34e8d9e112163453304fe"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.94, 1.43, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "2097a7a45bd34e8d9e112163453304fe"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 0.03, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "7d0763590a8e461a95db1200ea466771"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'HorizontalLine15
        '
        Me.HorizontalLine15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.44, 10.96, 0.01)
        Me.HorizontalLine15.Color = System.Drawing.Color.Black
        Me.HorizontalLine15.Guid = "f76607841a6247a8987cda60aa85f464"
        Me.HorizontalLine15.Name = "HorizontalLine15"
        Me.HorizontalLine15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine15.Interaction = Nothing
        Me.HorizontalLine15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.52, 0, 0)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "e44b0f440cea4bac9b1e5d36aa940228"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1.44, 0, 0)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "e44b0f440cea4bac9b1e5d36aa940228"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 1.02, 0.6, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Guid = Nothing
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 0.82, 0.6, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Guid = Nothing
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive45
        '
        Me.StartPointPrimitive45 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 0.52, 0, 0)
        Me.StartPointPrimitive45.Name = "StartPointPrimitive45"
        Me.StartPointPrimitive45.ReferenceToGuid = "0a9b14fa8cc34a99b732027a53553710"
        Me.StartPointPrimitive45.Guid = Nothing
        Me.StartPointPrimitive45.Interaction = Nothing
        '
        'HorizontalLinePrimitive8
        '
        Me.HorizontalLinePrimitive8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 0.82, 0.6, 0.01)
        Me.HorizontalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive8.Guid = "3c5acfc7b4074ce591ee5ee53e512602"
        Me.HorizontalLinePrimitive8.Name = "HorizontalLinePrimitive8"
        Me.HorizontalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive8.Interaction = Nothing
        Me.HorizontalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive9
        '
        Me.HorizontalLinePrimitive9 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 1.02, 0.6, 0.01)
        Me.HorizontalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive9.Guid = "e05bf1126eb749bfb7f7c8b3a826cbd9"
        Me.HorizontalLinePrimitive9.Name = "HorizontalLinePrimitive9"
        Me.HorizontalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive9.Interaction = Nothing
        Me.HorizontalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive10
        '
        Me.HorizontalLinePrimitive10 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 0.82, 1.3, 0.01)
        Me.HorizontalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive10.Guid = "2f03fd7af95d41e999b0f5bf6a575118"
        Me.HorizontalLinePrimitive10.Name = "HorizontalLinePrimitive10"
        Me.HorizontalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive10.Interaction = Nothing
        Me.HorizontalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive11
        '
        Me.HorizontalLinePrimitive11 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 1.02, 1.3, 0.01)
        Me.HorizontalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive11.Guid = "5ec68fc393ed415fa5ddd926969a2fc8"
        Me.HorizontalLinePrimitive11.Name = "HorizontalLinePrimitive11"
        Me.HorizontalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive11.Interaction = Nothing
        Me.HorizontalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive49
        '
        Me.StartPointPrimitive49 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.04, 0, 0)
        Me.StartPointPrimitive49.Name = "StartPointPrimitive49"
        Me.StartPointPrimitive49.ReferenceToGuid = "abb7c1eef40a4c628180749c524010fb"
        Me.StartPointPrimitive49.Guid = Nothing
        Me.StartPointPrimitive49.Interaction = Nothing
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 1.45, 0, 0)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "abb7c1eef40a4c628180749c524010fb"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        '
        'HorizontalLinePrimitive12
        '
        Me.HorizontalLinePrimitive12 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.52, 1.23, 0.01)
        Me.HorizontalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive12.Name = "HorizontalLinePrimitive12"
        Me.HorizontalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive12.Guid = Nothing
        Me.HorizontalLinePrimitive12.Interaction = Nothing
        Me.HorizontalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive13
        '
        Me.HorizontalLinePrimitive13 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.72, 1.18, 0.01)
        Me.HorizontalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive13.Name = "HorizontalLinePrimitive13"
        Me.HorizontalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive13.Guid = Nothing
        Me.HorizontalLinePrimitive13.Interaction = Nothing
        Me.HorizontalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive15
        '
        Me.HorizontalLinePrimitive15 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.92, 1.18, 0.01)
        Me.HorizontalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive15.Name = "HorizontalLinePrimitive15"
        Me.HorizontalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive15.Guid = Nothing
        Me.HorizontalLinePrimitive15.Interaction = Nothing
        Me.HorizontalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive17
        '
        Me.HorizontalLinePrimitive17 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.21, 1.02, 0.73, 0.01)
        Me.HorizontalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive17.Guid = "210d65f534c24c179c450589989aed87"
        Me.HorizontalLinePrimitive17.Name = "HorizontalLinePrimitive17"
        Me.HorizontalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive17.Interaction = Nothing
        Me.HorizontalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.03, 0, 0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "e52292e0d47648c9b6895045836d6591"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 1.44, 0, 0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "e52292e0d47648c9b6895045836d6591"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        'HorizontalLinePrimitive6
        '
        Me.HorizontalLinePrimitive6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.32, 2.62, 0.01)
        Me.HorizontalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive6.Name = "HorizontalLinePrimitive6"
        Me.HorizontalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive6.Guid = Nothing
        Me.HorizontalLinePrimitive6.Interaction = Nothing
        Me.HorizontalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.3, 0.03, 0, 0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "365a36d60f1c487ab373f4eb1802cd3c"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.3, 0.72, 0, 0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "365a36d60f1c487ab373f4eb1802cd3c"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 0.72, 2.18, 0.01)
        Me.HorizontalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive7.Name = "HorizontalLinePrimitive7"
        Me.HorizontalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive7.Guid = Nothing
        Me.HorizontalLinePrimitive7.Interaction = Nothing
        Me.HorizontalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.03, 0, 0)
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "0211227da1464ac09df074e04f1680df"
        Me.StartPointPrimitive25.Guid = Nothing
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.72, 0, 0)
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "0211227da1464ac09df074e04f1680df"
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        '
        'PageHeader1
        '
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.04, 11.1, 0)
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeaderBand1.Guid = Nothing
        Me.GroupHeaderBand1.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.34, 11.1, 0.32)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String() {"ASC", "DATA", "ASC", "ORD0", "ASC", "ORD1"}
        AddHandler Me.Data1.GetFilter, AddressOf Me.Data1__GetFilter
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text96
        '
        Me.Text96 = New Stimulsoft.Report.Components.StiText()
        Me.Text96.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0.13, 1.74, 0.16)
        AddHandler Me.Text96.BeforePrint, New System.EventHandler(AddressOf Me.Text96_Conditions)
        Me.Text96.Name = "Text96"
        AddHandler Me.Text96.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text96__GetValue)
        Me.Text96.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text96.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text96.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text96.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text96.Guid = Nothing
        Me.Text96.Interaction = Nothing
        Me.Text96.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text96.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text96.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text103
        '
        Me.Text103 = New Stimulsoft.Report.Components.StiText()
        Me.Text103.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.35, 0, 0.57, 0.15)
        Me.Text103.Guid = "7127fcfdc89d4b93826e2a7ff91fd7cc"
        Me.Text103.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text103.Name = "Text103"
        AddHandler Me.Text103.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text103__GetValue)
        Me.Text103.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text103.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text103.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text103.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text103.Interaction = Nothing
        Me.Text103.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text103.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text103.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text103.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text105
        '
        Me.Text105 = New Stimulsoft.Report.Components.StiText()
        Me.Text105.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.37, 0.16, 0.55, 0.15)
        Me.Text105.Guid = "eb08fe87460740b3828a0f2e421b644c"
        Me.Text105.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text105.Name = "Text105"
        AddHandler Me.Text105.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text105__GetValue)
        Me.Text105.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text105.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text105.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text105.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text105.Interaction = Nothing
        Me.Text105.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text105.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text105.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text105.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text107
        '
        Me.Text107 = New Stimulsoft.Report.Components.StiText()
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.18, 0.15, 0.61, 0.15)
        AddHandler Me.Text107.BeforePrint, New System.EventHandler(AddressOf Me.Text107_Conditions)
        Me.Text107.Guid = "4c36aeae977b4a579cba39a356e8662b"
        Me.Text107.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text107.Name = "Text107"
        AddHandler Me.Text107.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text107__GetValue)
        Me.Text107.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Arial", 8)
        Me.Text107.Interaction = Nothing
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text100
        '
        Me.Text100 = New Stimulsoft.Report.Components.StiText()
        Me.Text100.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.64, 0, 0.76, 0.15)
        AddHandler Me.Text100.BeforePrint, New System.EventHandler(AddressOf Me.Text100_Conditions)
        Me.Text100.Guid = "7ca5cc569851459f9c811cfb8024e866"
        Me.Text100.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text100.Name = "Text100"
        AddHandler Me.Text100.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text100__GetValue)
        Me.Text100.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text100.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text100.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text100.Font = New System.Drawing.Font("Arial", 8)
        Me.Text100.Interaction = Nothing
        Me.Text100.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text100.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text100.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text100.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        InitializeComponent3()
    End Sub
#End Region
End Class
