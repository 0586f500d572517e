Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Dialogs

Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent5()
        '
        'Text220
        '
        Me.Text220 = New Stimulsoft.Report.Components.StiText
        Me.Text220.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.19, 0.41, 0.2)
        Me.Text220.Guid = "c5be78dc65644f4fbb03b18a97212242"
        Me.Text220.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text220.Name = "Text220"
        AddHandler Me.Text220.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text220__GetValue)
        Me.Text220.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text220.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text220.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text220.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text220.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text220.Interaction = Nothing
        Me.Text220.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text220.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text220.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text221
        '
        Me.Text221 = New Stimulsoft.Report.Components.StiText
        Me.Text221.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.23, 0.19, 0.41, 0.2)
        Me.Text221.Guid = "92e4ff975b244c50adb46e1a59ae2417"
        Me.Text221.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text221.Name = "Text221"
        AddHandler Me.Text221.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text221__GetValue)
        Me.Text221.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text221.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text221.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text221.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text221.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text221.Interaction = Nothing
        Me.Text221.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text221.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text221.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text222
        '
        Me.Text222 = New Stimulsoft.Report.Components.StiText
        Me.Text222.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.61, 0.19, 0.41, 0.2)
        Me.Text222.Guid = "d0caf5fc6aa44810a466e2c9c10efa7d"
        Me.Text222.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text222.Name = "Text222"
        AddHandler Me.Text222.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text222__GetValue)
        Me.Text222.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text222.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text222.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text222.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text222.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text222.Interaction = Nothing
        Me.Text222.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text222.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text222.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text223
        '
        Me.Text223 = New Stimulsoft.Report.Components.StiText
        Me.Text223.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.04, 0.19, 0.41, 0.2)
        Me.Text223.Guid = "be61aff222674fa9baeda9115ee764f6"
        Me.Text223.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text223.Name = "Text223"
        AddHandler Me.Text223.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text223__GetValue)
        Me.Text223.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text223.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text223.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text223.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text223.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text223.Interaction = Nothing
        Me.Text223.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text223.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text223.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text224
        '
        Me.Text224 = New Stimulsoft.Report.Components.StiText
        Me.Text224.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.46, 0.19, 0.41, 0.2)
        Me.Text224.Guid = "093eb728baaa4d11bcf6cad4e02d1d95"
        Me.Text224.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text224.Name = "Text224"
        AddHandler Me.Text224.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text224__GetValue)
        Me.Text224.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text224.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text224.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text224.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text224.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text224.Interaction = Nothing
        Me.Text224.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text224.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text224.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text225
        '
        Me.Text225 = New Stimulsoft.Report.Components.StiText
        Me.Text225.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.88, 0.19, 0.41, 0.2)
        Me.Text225.Guid = "3c8cc79bd02a46e29e03b139fef279b6"
        Me.Text225.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text225.Name = "Text225"
        AddHandler Me.Text225.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text225__GetValue)
        Me.Text225.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text225.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text225.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text225.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text225.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text225.Interaction = Nothing
        Me.Text225.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text225.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text225.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text226
        '
        Me.Text226 = New Stimulsoft.Report.Components.StiText
        Me.Text226.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.27, 0.19, 0.41, 0.2)
        Me.Text226.Guid = "d683aab6d42149c29566cea8accec4e9"
        Me.Text226.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text226.Name = "Text226"
        AddHandler Me.Text226.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text226__GetValue)
        Me.Text226.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text226.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text226.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text226.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text226.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text226.Interaction = Nothing
        Me.Text226.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text226.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text226.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text227
        '
        Me.Text227 = New Stimulsoft.Report.Components.StiText
        Me.Text227.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.69, 0.19, 0.41, 0.2)
        Me.Text227.Guid = "c4b2c1853a474519bfed696acd1a004a"
        Me.Text227.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text227.Name = "Text227"
        AddHandler Me.Text227.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text227__GetValue)
        Me.Text227.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text227.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text227.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text227.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text227.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text227.Interaction = Nothing
        Me.Text227.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text227.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text227.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text228
        '
        Me.Text228 = New Stimulsoft.Report.Components.StiText
        Me.Text228.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.07, 0.19, 0.41, 0.2)
        Me.Text228.Guid = "ea03c304a8384a85939a13a1eb624e66"
        Me.Text228.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text228.Name = "Text228"
        AddHandler Me.Text228.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text228__GetValue)
        Me.Text228.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text228.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text228.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text228.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text228.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text228.Interaction = Nothing
        Me.Text228.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text228.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text228.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text229
        '
        Me.Text229 = New Stimulsoft.Report.Components.StiText
        Me.Text229.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42, 0.19, 0.41, 0.2)
        Me.Text229.Guid = "567bd74f70d948e8a7260749a1c8ebab"
        Me.Text229.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text229.Name = "Text229"
        AddHandler Me.Text229.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text229__GetValue)
        Me.Text229.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text229.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text229.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text229.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text229.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text229.Interaction = Nothing
        Me.Text229.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text229.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text229.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text230
        '
        Me.Text230 = New Stimulsoft.Report.Components.StiText
        Me.Text230.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.79, 0.19, 0.41, 0.2)
        Me.Text230.Guid = "3d0d50f101e94fc7a82774029b368e06"
        Me.Text230.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text230.Name = "Text230"
        AddHandler Me.Text230.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text230__GetValue)
        Me.Text230.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text230.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text230.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text230.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text230.Font = New System.Drawing.Font("Arial", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text230.Interaction = Nothing
        Me.Text230.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text230.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text230.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, true, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text84
        '
        Me.Text84 = New Stimulsoft.Report.Components.StiText
        Me.Text84.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.83, -0.02, 0.24, 0.2)
        Me.Text84.Guid = "173b2921759a4b9b8545b7950bac63da"
        Me.Text84.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text84.Name = "Text84"
        AddHandler Me.Text84.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text84__GetValue)
        Me.Text84.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text84.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text84.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text84.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text84.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text84.Interaction = Nothing
        Me.Text84.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text84.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text84.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.22, -0.02, 0.24, 0.2)
        Me.Text28.Guid = "4137501908ac41588f5ae85c87b6f7c0"
        Me.Text28.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text28.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text131
        '
        Me.Text131 = New Stimulsoft.Report.Components.StiText
        Me.Text131.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.31, -0.01, 0.25, 0.22)
        Me.Text131.Guid = "eee4d52610724a508315a82c1f19d743"
        Me.Text131.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text131.Name = "Text131"
        AddHandler Me.Text131.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text131__GetValue)
        Me.Text131.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text131.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text131.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text131.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text131.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text131.Interaction = Nothing
        Me.Text131.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text131.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text131.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text144
        '
        Me.Text144 = New Stimulsoft.Report.Components.StiText
        Me.Text144.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.65, -0.02, 0.24, 0.21)
        Me.Text144.Guid = "b8e0074d67bf42a39b5f19f3a76b0d19"
        Me.Text144.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text144.Name = "Text144"
        AddHandler Me.Text144.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text144__GetValue)
        Me.Text144.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text144.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text144.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text144.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text144.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text144.Interaction = Nothing
        Me.Text144.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text144.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text144.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text148
        '
        Me.Text148 = New Stimulsoft.Report.Components.StiText
        Me.Text148.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.05, -0.02, 0.24, 0.21)
        Me.Text148.Guid = "9d4238e9cd174257a442fbdc4d57f311"
        Me.Text148.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text148.Name = "Text148"
        AddHandler Me.Text148.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text148__GetValue)
        Me.Text148.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text148.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text148.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text148.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text148.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text148.Interaction = Nothing
        Me.Text148.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text148.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text148.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text152
        '
        Me.Text152 = New Stimulsoft.Report.Components.StiText
        Me.Text152.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.47, -0.02, 0.24, 0.21)
        Me.Text152.Guid = "d54b3d9698c743f883942fcf2225a83b"
        Me.Text152.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text152.Name = "Text152"
        AddHandler Me.Text152.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text152__GetValue)
        Me.Text152.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text152.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text152.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text152.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text152.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text152.Interaction = Nothing
        Me.Text152.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text152.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text152.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text156
        '
        Me.Text156 = New Stimulsoft.Report.Components.StiText
        Me.Text156.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88, -0.02, 0.24, 0.21)
        Me.Text156.Guid = "d273773d33ce412c8360084611430125"
        Me.Text156.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text156.Name = "Text156"
        AddHandler Me.Text156.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text156__GetValue)
        Me.Text156.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text156.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text156.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text156.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text156.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text156.Interaction = Nothing
        Me.Text156.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text156.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text156.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text160
        '
        Me.Text160 = New Stimulsoft.Report.Components.StiText
        Me.Text160.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, -0.02, 0.24, 0.21)
        Me.Text160.Guid = "e081acd58b0a4726b996cf9a9d77bb37"
        Me.Text160.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text160.Name = "Text160"
        AddHandler Me.Text160.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text160__GetValue)
        Me.Text160.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text160.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text160.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text160.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text160.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text160.Interaction = Nothing
        Me.Text160.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text160.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text160.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text164
        '
        Me.Text164 = New Stimulsoft.Report.Components.StiText
        Me.Text164.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.67, -0.02, 0.24, 0.21)
        Me.Text164.Guid = "4f83e8f2115449c79103364dae4bd702"
        Me.Text164.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text164.Name = "Text164"
        AddHandler Me.Text164.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text164__GetValue)
        Me.Text164.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text164.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text164.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text164.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text164.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text164.Interaction = Nothing
        Me.Text164.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text164.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text164.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text168
        '
        Me.Text168 = New Stimulsoft.Report.Components.StiText
        Me.Text168.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.12, -0.02, 0.24, 0.21)
        Me.Text168.Guid = "db61442d8b6c4a23941bec13e4961789"
        Me.Text168.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text168.Name = "Text168"
        AddHandler Me.Text168.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text168__GetValue)
        Me.Text168.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text168.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text168.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text168.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text168.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text168.Interaction = Nothing
        Me.Text168.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text168.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text168.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text172
        '
        Me.Text172 = New Stimulsoft.Report.Components.StiText
        Me.Text172.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.52, -0.02, 0.24, 0.2)
        Me.Text172.Guid = "e3d697821143483e8078451b4fc6625d"
        Me.Text172.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text172.Name = "Text172"
        AddHandler Me.Text172.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text172__GetValue)
        Me.Text172.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text172.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text172.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text172.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text172.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text172.Interaction = Nothing
        Me.Text172.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text172.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text172.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text176
        '
        Me.Text176 = New Stimulsoft.Report.Components.StiText
        Me.Text176.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.93, -0.02, 0.24, 0.2)
        Me.Text176.Guid = "d56bfc401e67452ba557ffaeb9b24d2a"
        Me.Text176.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text176.Name = "Text176"
        AddHandler Me.Text176.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text176__GetValue)
        Me.Text176.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text176.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text176.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text176.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text176.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text176.Interaction = Nothing
        Me.Text176.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text176.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text176.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text180
        '
        Me.Text180 = New Stimulsoft.Report.Components.StiText
        Me.Text180.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.35, -0.02, 0.24, 0.2)
        Me.Text180.Guid = "35202256676a4de2a3a628c96c48fb48"
        Me.Text180.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text180.Name = "Text180"
        AddHandler Me.Text180.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text180__GetValue)
        Me.Text180.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text180.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text180.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text180.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text180.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text180.Interaction = Nothing
        Me.Text180.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text180.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text180.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text184
        '
        Me.Text184 = New Stimulsoft.Report.Components.StiText
        Me.Text184.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.75, -0.02, 0.24, 0.21)
        Me.Text184.Guid = "4bd0fff20b634012829382c06945338a"
        Me.Text184.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text184.Name = "Text184"
        AddHandler Me.Text184.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text184__GetValue)
        Me.Text184.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text184.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text184.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text184.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text184.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text184.Interaction = Nothing
        Me.Text184.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text184.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text184.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text188
        '
        Me.Text188 = New Stimulsoft.Report.Components.StiText
        Me.Text188.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.13, -0.02, 0.24, 0.2)
        Me.Text188.Guid = "83a9597b315f4896a234ddad440485e7"
        Me.Text188.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text188.Name = "Text188"
        AddHandler Me.Text188.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text188__GetValue)
        Me.Text188.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text188.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text188.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text188.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text188.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text188.Interaction = Nothing
        Me.Text188.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text188.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text188.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text192
        '
        Me.Text192 = New Stimulsoft.Report.Components.StiText
        Me.Text192.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, -0.02, 0.24, 0.2)
        Me.Text192.Guid = "64352d0c6d97478d953999c976177b06"
        Me.Text192.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text192.Name = "Text192"
        AddHandler Me.Text192.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text192__GetValue)
        Me.Text192.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text192.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text192.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text192.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text192.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text192.Interaction = Nothing
        Me.Text192.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text192.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text192.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text196
        '
        Me.Text196 = New Stimulsoft.Report.Components.StiText
        Me.Text196.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.82, -0.02, 0.24, 0.2)
        Me.Text196.Guid = "d10cbe11100644ea8a9a8184dff24578"
        Me.Text196.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text196.Name = "Text196"
        AddHandler Me.Text196.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text196__GetValue)
        Me.Text196.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text196.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text196.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text196.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text196.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text196.Interaction = Nothing
        Me.Text196.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text196.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text196.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.14, 0.43, 0.84, 0.2)
        AddHandler Me.Text17.BeforePrint, New System.EventHandler(AddressOf Me.Text17_Conditions)
        Me.Text17.Guid = "92237f4c91ca42848861ff2e571dcaff"
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 9!)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.99, 0.43, 0.24, 0.2)
        AddHandler Me.Text20.BeforePrint, New System.EventHandler(AddressOf Me.Text20_Conditions)
        Me.Text20.Guid = "1f3bf77222a74bcf815e706c23eee761"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text20.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text25
        '
        Me.Text25 = New Stimulsoft.Report.Components.StiText
        Me.Text25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.13, 0.62, 0.84, 0.2)
        AddHandler Me.Text25.BeforePrint, New System.EventHandler(AddressOf Me.Text25_Conditions)
        Me.Text25.Guid = "bf1bd0d05eaf4a48a980c5aeb542c5c4"
        Me.Text25.Name = "Text25"
        AddHandler Me.Text25.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text25__GetValue)
        Me.Text25.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text25.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text25.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text25.Font = New System.Drawing.Font("Arial", 9!)
        Me.Text25.Interaction = Nothing
        Me.Text25.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text25.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text25.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text29
        '
        Me.Text29 = New Stimulsoft.Report.Components.StiText
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.98, 0.62, 0.24, 0.2)
        AddHandler Me.Text29.BeforePrint, New System.EventHandler(AddressOf Me.Text29_Conditions)
        Me.Text29.Guid = "efb6fefbd9ab49e29a1cc6e915a69e62"
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text29.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text29.Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.36, 0.46, 0.37, 0.16)
        Me.Text37.Guid = "7fa1bb7544f94cd3a08d0d2d678746f6"
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.23, 0.63, 0.84, 0.2)
        AddHandler Me.Text49.BeforePrint, New System.EventHandler(AddressOf Me.Text49_Conditions)
        Me.Text49.Guid = "2f6dc3b9860549aeb7453550df6a7e31"
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text49__GetValue)
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 9!)
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.08, 0.63, 0.24, 0.2)
        AddHandler Me.Text52.BeforePrint, New System.EventHandler(AddressOf Me.Text52_Conditions)
        Me.Text52.Guid = "924ae0eb96ca4b739b5de7329592daec"
        Me.Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text52.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.[Solid], false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'StartPointPrimitive51
        '
        Me.StartPointPrimitive51 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.56, 0.01, 0, 0)
        Me.StartPointPrimitive51.Name = "StartPointPrimitive51"
        Me.StartPointPrimitive51.ReferenceToGuid = "4c8e7d4bb3554f96b2c973aa4133407c"
        Me.StartPointPrimitive51.Guid = Nothing
        Me.StartPointPrimitive51.Interaction = Nothing
        '
        'EndPointPrimitive51
        '
        Me.EndPointPrimitive51 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.56, 0.92, 0, 0)
        Me.EndPointPrimitive51.Name = "EndPointPrimitive51"
        Me.EndPointPrimitive51.ReferenceToGuid = "4c8e7d4bb3554f96b2c973aa4133407c"
        Me.EndPointPrimitive51.Guid = Nothing
        Me.EndPointPrimitive51.Interaction = Nothing
        '
        'StartPointPrimitive52
        '
        Me.StartPointPrimitive52 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.29, 0.01, 0, 0)
        Me.StartPointPrimitive52.Name = "StartPointPrimitive52"
        Me.StartPointPrimitive52.ReferenceToGuid = "5104adf74b3540429e24b2a347300ace"
        Me.StartPointPrimitive52.Guid = Nothing
        Me.StartPointPrimitive52.Interaction = Nothing
        '
        'EndPointPrimitive52
        '
        Me.EndPointPrimitive52 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.29, 0.4, 0, 0)
        Me.EndPointPrimitive52.Name = "EndPointPrimitive52"
        Me.EndPointPrimitive52.ReferenceToGuid = "5104adf74b3540429e24b2a347300ace"
        Me.EndPointPrimitive52.Guid = Nothing
        Me.EndPointPrimitive52.Interaction = Nothing
        '
        'StartPointPrimitive53
        '
        Me.StartPointPrimitive53 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.1, 0.01, 0, 0)
        Me.StartPointPrimitive53.Name = "StartPointPrimitive53"
        Me.StartPointPrimitive53.ReferenceToGuid = "cfe2fd139a34484ebbd0d18d8019990b"
        Me.StartPointPrimitive53.Guid = Nothing
        Me.StartPointPrimitive53.Interaction = Nothing
        '
        'EndPointPrimitive53
        '
        Me.EndPointPrimitive53 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.1, 0.4, 0, 0)
        Me.EndPointPrimitive53.Name = "EndPointPrimitive53"
        Me.EndPointPrimitive53.ReferenceToGuid = "cfe2fd139a34484ebbd0d18d8019990b"
        Me.EndPointPrimitive53.Guid = Nothing
        Me.EndPointPrimitive53.Interaction = Nothing
        '
        'StartPointPrimitive54
        '
        Me.StartPointPrimitive54 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.92, 0.01, 0, 0)
        Me.StartPointPrimitive54.Name = "StartPointPrimitive54"
        Me.StartPointPrimitive54.ReferenceToGuid = "596cb94f5ea44aafb3d5f1d63c4c65d9"
        Me.StartPointPrimitive54.Guid = Nothing
        Me.StartPointPrimitive54.Interaction = Nothing
        '
        'EndPointPrimitive54
        '
        Me.EndPointPrimitive54 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.92, 0.4, 0, 0)
        Me.EndPointPrimitive54.Name = "EndPointPrimitive54"
        Me.EndPointPrimitive54.ReferenceToGuid = "596cb94f5ea44aafb3d5f1d63c4c65d9"
        Me.EndPointPrimitive54.Guid = Nothing
        Me.EndPointPrimitive54.Interaction = Nothing
        '
        'StartPointPrimitive55
        '
        Me.StartPointPrimitive55 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.64, 0.01, 0, 0)
        Me.StartPointPrimitive55.Name = "StartPointPrimitive55"
        Me.StartPointPrimitive55.ReferenceToGuid = "2b7da9a489e041879eba144043a49b21"
        Me.StartPointPrimitive55.Guid = Nothing
        Me.StartPointPrimitive55.Interaction = Nothing
        '
        'EndPointPrimitive55
        '
        Me.EndPointPrimitive55 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.64, 0.4, 0, 0)
        Me.EndPointPrimitive55.Name = "EndPointPrimitive55"
        Me.EndPointPrimitive55.ReferenceToGuid = "2b7da9a489e041879eba144043a49b21"
        Me.EndPointPrimitive55.Guid = Nothing
        Me.EndPointPrimitive55.Interaction = Nothing
        '
        'StartPointPrimitive56
        '
        Me.StartPointPrimitive56 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.42, 0.01, 0, 0)
        Me.StartPointPrimitive56.Name = "StartPointPrimitive56"
        Me.StartPointPrimitive56.ReferenceToGuid = "23daef29856a4e40a8321bee62fc5b48"
        Me.StartPointPrimitive56.Guid = Nothing
        Me.StartPointPrimitive56.Interaction = Nothing
        '
        'EndPointPrimitive56
        '
        Me.EndPointPrimitive56 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.42, 0.4, 0, 0)
        Me.EndPointPrimitive56.Name = "EndPointPrimitive56"
        Me.EndPointPrimitive56.ReferenceToGuid = "23daef29856a4e40a8321bee62fc5b48"
        Me.EndPointPrimitive56.Guid = Nothing
        Me.EndPointPrimitive56.Interaction = Nothing
        '
        'StartPointPrimitive68
        '
        Me.StartPointPrimitive68 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.01, 0.01, 0, 0)
        Me.StartPointPrimitive68.Name = "StartPointPrimitive68"
        Me.StartPointPrimitive68.ReferenceToGuid = "20b06c1f98074fe8a4b376e2fd656ea5"
        Me.StartPointPrimitive68.Guid = Nothing
        Me.StartPointPrimitive68.Interaction = Nothing
        '
        'EndPointPrimitive68
        '
        Me.EndPointPrimitive68 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.01, 0.41, 0, 0)
        Me.EndPointPrimitive68.Name = "EndPointPrimitive68"
        Me.EndPointPrimitive68.ReferenceToGuid = "20b06c1f98074fe8a4b376e2fd656ea5"
        Me.EndPointPrimitive68.Guid = Nothing
        Me.EndPointPrimitive68.Interaction = Nothing
        '
        'StartPointPrimitive91
        '
        Me.StartPointPrimitive91 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.11, 0.01, 0, 0)
        Me.StartPointPrimitive91.Name = "StartPointPrimitive91"
        Me.StartPointPrimitive91.ReferenceToGuid = "05ccd302154a4a7b8e215836b80cddd2"
        Me.StartPointPrimitive91.Guid = Nothing
        Me.StartPointPrimitive91.Interaction = Nothing
        '
        'EndPointPrimitive91
        '
        Me.EndPointPrimitive91 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive91.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.11, 0.4, 0, 0)
        Me.EndPointPrimitive91.Name = "EndPointPrimitive91"
        Me.EndPointPrimitive91.ReferenceToGuid = "05ccd302154a4a7b8e215836b80cddd2"
        Me.EndPointPrimitive91.Guid = Nothing
        Me.EndPointPrimitive91.Interaction = Nothing
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.01, 11.44, 0.01)
        Me.HorizontalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive7.Guid = "8c8b08e67a6b4fd38cc03a9c54f02771"
        Me.HorizontalLinePrimitive7.Name = "HorizontalLinePrimitive7"
        Me.HorizontalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive7.Interaction = Nothing
        Me.HorizontalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        '
        'StartPointPrimitive99
        '
        Me.StartPointPrimitive99 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 0.01, 0, 0)
        Me.StartPointPrimitive99.Name = "StartPointPrimitive99"
        Me.StartPointPrimitive99.ReferenceToGuid = "32c76991cedd47aeac222bec59c1ae8a"
        Me.StartPointPrimitive99.Guid = Nothing
        Me.StartPointPrimitive99.Interaction = Nothing
        '
        'EndPointPrimitive99
        '
        Me.EndPointPrimitive99 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 0.92, 0, 0)
        Me.EndPointPrimitive99.Name = "EndPointPrimitive99"
        Me.EndPointPrimitive99.ReferenceToGuid = "32c76991cedd47aeac222bec59c1ae8a"
        Me.EndPointPrimitive99.Guid = Nothing
        Me.EndPointPrimitive99.Interaction = Nothing
        '
        'StartPointPrimitive57
        '
        Me.StartPointPrimitive57 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.22, 0.01, 0, 0)
        Me.StartPointPrimitive57.Name = "StartPointPrimitive57"
        Me.StartPointPrimitive57.ReferenceToGuid = "9bcaaafa9a0c4f1ea58ff7ce9cc06ba2"
        Me.StartPointPrimitive57.Guid = Nothing
        Me.StartPointPrimitive57.Interaction = Nothing
        '
        'EndPointPrimitive57
        '
        Me.EndPointPrimitive57 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.22, 0.41, 0, 0)
        Me.EndPointPrimitive57.Name = "EndPointPrimitive57"
        Me.EndPointPrimitive57.ReferenceToGuid = "9bcaaafa9a0c4f1ea58ff7ce9cc06ba2"
        Me.EndPointPrimitive57.Guid = Nothing
        Me.EndPointPrimitive57.Interaction = Nothing
        '
        'StartPointPrimitive100
        '
        Me.StartPointPrimitive100 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive100.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.01, 0, 0)
        Me.StartPointPrimitive100.Name = "StartPointPrimitive100"
        Me.StartPointPrimitive100.ReferenceToGuid = "84f7d8eb93a741fcaf40f4122c3afab1"
        Me.StartPointPrimitive100.Guid = Nothing
        Me.StartPointPrimitive100.Interaction = Nothing
        '
        'EndPointPrimitive100
        '
        Me.EndPointPrimitive100 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive100.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.91, 0, 0)
        Me.EndPointPrimitive100.Name = "EndPointPrimitive100"
        Me.EndPointPrimitive100.ReferenceToGuid = "84f7d8eb93a741fcaf40f4122c3afab1"
        Me.EndPointPrimitive100.Guid = Nothing
        Me.EndPointPrimitive100.Interaction = Nothing
        '
        'HorizontalLinePrimitive6
        '
        Me.HorizontalLinePrimitive6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.41, 9.81, 0.01)
        Me.HorizontalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive6.Name = "HorizontalLinePrimitive6"
        Me.HorizontalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive6.Guid = Nothing
        Me.HorizontalLinePrimitive6.Interaction = Nothing
        Me.HorizontalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive9
        '
        Me.HorizontalLinePrimitive9 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.19, 6.37, 0.01)
        Me.HorizontalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive9.Name = "HorizontalLinePrimitive9"
        Me.HorizontalLinePrimitive9.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive9.Guid = Nothing
        Me.HorizontalLinePrimitive9.Interaction = Nothing
        Me.HorizontalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 0.01, 0, 0)
        Me.StartPointPrimitive2.Name = "StartPointPrimitive2"
        Me.StartPointPrimitive2.ReferenceToGuid = "df734c07e0db4186b74f40a4e0ad5806"
        Me.StartPointPrimitive2.Guid = Nothing
        Me.StartPointPrimitive2.Interaction = Nothing
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 0.91, 0, 0)
        Me.EndPointPrimitive2.Name = "EndPointPrimitive2"
        Me.EndPointPrimitive2.ReferenceToGuid = "df734c07e0db4186b74f40a4e0ad5806"
        Me.EndPointPrimitive2.Guid = Nothing
        Me.EndPointPrimitive2.Interaction = Nothing
        '
        'StartPointPrimitive58
        '
        Me.StartPointPrimitive58 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.57, 0.01, 0, 0)
        Me.StartPointPrimitive58.Name = "StartPointPrimitive58"
        Me.StartPointPrimitive58.ReferenceToGuid = "75564b8dd20d4335978cb269e1d55eea"
        Me.StartPointPrimitive58.Guid = Nothing
        Me.StartPointPrimitive58.Interaction = Nothing
        '
        'EndPointPrimitive58
        '
        Me.EndPointPrimitive58 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.57, 0.91, 0, 0)
        Me.EndPointPrimitive58.Name = "EndPointPrimitive58"
        Me.EndPointPrimitive58.ReferenceToGuid = "75564b8dd20d4335978cb269e1d55eea"
        Me.EndPointPrimitive58.Guid = Nothing
        Me.EndPointPrimitive58.Interaction = Nothing
        '
        'HorizontalLinePrimitive11
        '
        Me.HorizontalLinePrimitive11 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 0.65, 6.04, 0.01)
        Me.HorizontalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive11.Guid = "aa75098eb1594ae3920a8c85bc205cb3"
        Me.HorizontalLinePrimitive11.Name = "HorizontalLinePrimitive11"
        Me.HorizontalLinePrimitive11.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive11.Interaction = Nothing
        Me.HorizontalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.98, 0.01, 0, 0)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "17f476da3a97478f9c4056b04116b348"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.98, 0.92, 0, 0)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "17f476da3a97478f9c4056b04116b348"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 0.01, 0, 0)
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "ed50997dd9734aee951a530a45086291"
        Me.StartPointPrimitive20.Guid = Nothing
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 0.92, 0, 0)
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "ed50997dd9734aee951a530a45086291"
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.01, 0, 0)
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "206d589baf694dcaac37f6e2f0037432"
        Me.StartPointPrimitive21.Guid = Nothing
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 0.91, 0, 0)
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "206d589baf694dcaac37f6e2f0037432"
        Me.EndPointPrimitive21.Guid = Nothing
        Me.EndPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.21, 0.01, 0, 0)
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "8b5a9eb2812742cf8704488045754410"
        Me.StartPointPrimitive22.Guid = Nothing
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.21, 0.91, 0, 0)
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "8b5a9eb2812742cf8704488045754410"
        Me.EndPointPrimitive22.Guid = Nothing
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.01, 0, 0)
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "9df8303325914542a7077724687082a3"
        Me.StartPointPrimitive23.Guid = Nothing
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.92, 0, 0)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "9df8303325914542a7077724687082a3"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        '
        InitializeComponent6()
    End Sub

End Class
