Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'Text27
        '
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.0, 0.59, 0.15)
        AddHandler Me.Text27.BeforePrint, New System.EventHandler(AddressOf Me.Text27_Conditions)
        Me.Text27.Guid = "4e8beff13ef9459d9146392a06f1d117"
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text30
        '
        Me.Text30 = New Stimulsoft.Report.Components.StiText()
        Me.Text30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.41, 0.15, 0.6, 0.15)
        AddHandler Me.Text30.BeforePrint, New System.EventHandler(AddressOf Me.Text30_Conditions)
        Me.Text30.Guid = "418dd59c8d794b2f8d351e9c68b5916c"
        Me.Text30.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text30.Name = "Text30"
        AddHandler Me.Text30.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text30__GetValue)
        Me.Text30.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text30.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text30.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text30.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text30.Interaction = Nothing
        Me.Text30.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text30.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text30.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text30.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text43
        '
        Me.Text43 = New Stimulsoft.Report.Components.StiText()
        Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.37, 0.02, 0.65, 0.15)
        AddHandler Me.Text43.BeforePrint, New System.EventHandler(AddressOf Me.Text43_Conditions)
        Me.Text43.Guid = "a49a1824b0b240338e61d1b6e5736fda"
        Me.Text43.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text43.Name = "Text43"
        AddHandler Me.Text43.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text43__GetValue)
        Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text43.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text43.Interaction = Nothing
        Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText()
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.93, 0.13, 0.4, 0.15)
        AddHandler Me.Text53.BeforePrint, New System.EventHandler(AddressOf Me.Text53_Conditions)
        Me.Text53.Guid = "82775faa6c5e431ca1d29b705caaf6be"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text53__GetValue)
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText()
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0, 0.02, 0.59, 0.15)
        AddHandler Me.Text52.BeforePrint, New System.EventHandler(AddressOf Me.Text52_Conditions)
        Me.Text52.Guid = "ed085e03ebf84b1c895f5223f704886b"
        Me.Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Shape2
        '
        Me.Shape2 = New Stimulsoft.Report.Components.StiShape()
        Me.Shape2.BorderColor = System.Drawing.Color.Black
        Me.Shape2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.04, 0.04, 0.06)
        AddHandler Me.Shape2.BeforePrint, New System.EventHandler(AddressOf Me.Shape2_Conditions)
        Me.Shape2.Guid = "8b055fc8df1e412daa64f8a8fe1a7007"
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Green)
        Me.Shape2.Interaction = Nothing
        Me.Shape2.ShapeType = New Stimulsoft.Report.Components.ShapeTypes.StiRectangleShapeType()
        '
        'Shape3
        '
        Me.Shape3 = New Stimulsoft.Report.Components.StiShape()
        Me.Shape3.BorderColor = System.Drawing.Color.Black
        Me.Shape3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.04, 0.05, 0.06)
        AddHandler Me.Shape3.BeforePrint, New System.EventHandler(AddressOf Me.Shape3_Conditions)
        Me.Shape3.Guid = "324daab6d9904d489b1a9f15fdae35d2"
        Me.Shape3.Name = "Shape3"
        Me.Shape3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Blue)
        Me.Shape3.Interaction = Nothing
        Me.Shape3.ShapeType = New Stimulsoft.Report.Components.ShapeTypes.StiTriangleShapeType(Stimulsoft.Report.Components.ShapeTypes.StiShapeDirection.Up)
        '
        'Shape1
        '
        Me.Shape1 = New Stimulsoft.Report.Components.StiShape()
        Me.Shape1.BorderColor = System.Drawing.Color.Black
        Me.Shape1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.07, 0.04, 0.05, 0.06)
        AddHandler Me.Shape1.BeforePrint, New System.EventHandler(AddressOf Me.Shape1_Conditions)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Red)
        Me.Shape1.Guid = Nothing
        Me.Shape1.Interaction = Nothing
        Me.Shape1.ShapeType = New Stimulsoft.Report.Components.ShapeTypes.StiOvalShapeType()
        '
        'Text56
        '
        Me.Text56 = New Stimulsoft.Report.Components.StiText()
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.68, 0.02, 0.65, 0.15)
        AddHandler Me.Text56.BeforePrint, New System.EventHandler(AddressOf Me.Text56_Conditions)
        Me.Text56.Guid = "5c6ab6f74bc24f44a9992d85be13df61"
        Me.Text56.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text58
        '
        Me.Text58 = New Stimulsoft.Report.Components.StiText()
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.96, 0.02, 0.69, 0.15)
        AddHandler Me.Text58.BeforePrint, New System.EventHandler(AddressOf Me.Text58_Conditions)
        Me.Text58.Guid = "ba9e0d41aade45f2aef32af9584490cd"
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text58__GetValue)
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text60
        '
        Me.Text60 = New Stimulsoft.Report.Components.StiText()
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.61, 0.02, 0.54, 0.15)
        AddHandler Me.Text60.BeforePrint, New System.EventHandler(AddressOf Me.Text60_Conditions)
        Me.Text60.Guid = "7f6a8827dd2944dba497e709a405ebc2"
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text60__GetValue)
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text69
        '
        Me.Text69 = New Stimulsoft.Report.Components.StiText()
        Me.Text69.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, 0.12, 0.63, 0.17)
        AddHandler Me.Text69.BeforePrint, New System.EventHandler(AddressOf Me.Text69_Conditions)
        Me.Text69.Guid = "a9d3fa473e5d437f846f8d7df3a3448e"
        Me.Text69.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text69.Name = "Text69"
        AddHandler Me.Text69.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text69__GetValue)
        Me.Text69.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text69.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text69.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text69.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text69.Interaction = Nothing
        Me.Text69.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text69.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text69.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text69.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text71
        '
        Me.Text71 = New Stimulsoft.Report.Components.StiText()
        Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.23, 0.0, 0.69, 0.15)
        AddHandler Me.Text71.BeforePrint, New System.EventHandler(AddressOf Me.Text71_Conditions)
        Me.Text71.Guid = "88a4acfc6da54749ac0835963a1314f9"
        Me.Text71.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text71.Name = "Text71"
        AddHandler Me.Text71.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text71__GetValue)
        Me.Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text71.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text71.Interaction = Nothing
        Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text71.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text72
        '
        Me.Text72 = New Stimulsoft.Report.Components.StiText()
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.23, 0.13, 0.69, 0.15)
        AddHandler Me.Text72.BeforePrint, New System.EventHandler(AddressOf Me.Text72_Conditions)
        Me.Text72.Guid = "6a1f52eb488c4bbfa791266ec16b9321"
        Me.Text72.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text72.Name = "Text72"
        AddHandler Me.Text72.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text72__GetValue)
        Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text72.Interaction = Nothing
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text97
        '
        Me.Text97 = New Stimulsoft.Report.Components.StiText()
        Me.Text97.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.86, 0.13, 0.82, 0.15)
        AddHandler Me.Text97.BeforePrint, New System.EventHandler(AddressOf Me.Text97_Conditions)
        Me.Text97.Guid = "1bbf9218d6084bbebc552e484634ac4b"
        Me.Text97.Name = "Text97"
        AddHandler Me.Text97.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text97__GetValue)
        Me.Text97.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text97.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text97.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text97.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text97.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text97.Interaction = Nothing
        Me.Text97.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text97.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text97.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'pnlLaTotNE
        '
        Me.pnlLaTotNE = New Stimulsoft.Report.Components.StiPanel()
        Me.pnlLaTotNE.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, -0.02, 0.66, 0.33)
        AddHandler Me.pnlLaTotNE.BeforePrint, New System.EventHandler(AddressOf Me.pnlLaTotNE_Conditions)
        Me.pnlLaTotNE.Name = "pnlLaTotNE"
        Me.pnlLaTotNE.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.pnlLaTotNE.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text104
        '
        Me.Text104 = New Stimulsoft.Report.Components.StiText()
        Me.Text104.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0.01, 0.61, 0.2)
        Me.Text104.Guid = "91aee7f5d28e48e89aa0f55cc7328b69"
        Me.Text104.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text104.Name = "Text104"
        AddHandler Me.Text104.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text104__GetValue)
        Me.Text104.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text104.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text104.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text104.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text104.Interaction = Nothing
        Me.Text104.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text104.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text104.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text104.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text106
        '
        Me.Text106 = New Stimulsoft.Report.Components.StiText()
        Me.Text106.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 0.15, 0.61, 0.15)
        Me.Text106.Guid = "69b7c204df564d44982b1debd2001685"
        Me.Text106.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text106.Name = "Text106"
        AddHandler Me.Text106.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text106__GetValue)
        Me.Text106.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text106.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text106.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text106.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text106.Interaction = Nothing
        Me.Text106.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text106.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text106.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text106.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 0.3, 0.0, 0.0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "032ea6597fbf4457b420f06a954da11c"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.65, 0.3, 0.0, 0.0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "75249fb79e03473e91a569ba3a8a3c67"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        Me.pnlLaTotNE.Guid = Nothing
        Me.pnlLaTotNE.Interaction = Nothing
        '
        'Text98
        '
        Me.Text98 = New Stimulsoft.Report.Components.StiText()
        Me.Text98.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.52, -0.02, 1.51, 0.15)
        AddHandler Me.Text98.BeforePrint, New System.EventHandler(AddressOf Me.Text98_Conditions)
        Me.Text98.Guid = "8d696f2fe570401bad1ac8600c4d4fa5"
        Me.Text98.Name = "Text98"
        AddHandler Me.Text98.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text98__GetValue)
        Me.Text98.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text98.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text98.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text98.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text98.Interaction = Nothing
        Me.Text98.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text98.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text98.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 0, false, false, " ")
        Me.Text98.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.8, -0.01, 0.53, 0.15)
        AddHandler Me.Text48.BeforePrint, New System.EventHandler(AddressOf Me.Text48_Conditions)
        Me.Text48.Guid = "56648aefb2e14e81845108daf2c38725"
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, true, False, " ")
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText()
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.17, -0.01, 0.62, 0.17)
        AddHandler Me.Text49.BeforePrint, New System.EventHandler(AddressOf Me.Text49_Conditions)
        Me.Text49.Guid = "34e47ad590684e258621840d9bbd2ada"
        Me.Text49.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text49__GetValue)
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text101
        '
        Me.Text101 = New Stimulsoft.Report.Components.StiText()
        Me.Text101.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, -0.03, 0.25, 0.15)
        Me.Text101.Guid = "9d0efdde76c44c488f980c895ac725fd"
        Me.Text101.Name = "Text101"
        AddHandler Me.Text101.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text101__GetValue)
        Me.Text101.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text101.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text101.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text101.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text101.Interaction = Nothing
        Me.Text101.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text101.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text101.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text99
        '
        Me.Text99 = New Stimulsoft.Report.Components.StiText()
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.02, -0.02, 0.62, 0.15)
        AddHandler Me.Text99.BeforePrint, New System.EventHandler(AddressOf Me.Text99_Conditions)
        Me.Text99.Guid = "1608497c401c46c292c8125c47aedeca"
        Me.Text99.Name = "Text99"
        AddHandler Me.Text99.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text99__GetValue)
        Me.Text99.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text99.Interaction = Nothing
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text65
        '
        Me.Text65 = New Stimulsoft.Report.Components.StiText()
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.56, -0.01, 0.63, 0.17)
        AddHandler Me.Text65.BeforePrint, New System.EventHandler(AddressOf Me.Text65_Conditions)
        Me.Text65.Guid = "61770c74c3fa4d3ba94a1a9161f0e1ca"
        Me.Text65.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, true, false, " ")
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText()
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.17, 0.14, 0.24, 0.16)
        AddHandler Me.Text133.BeforePrint, New System.EventHandler(AddressOf Me.Text133_Conditions)
        Me.Text133.Guid = "519a1bdee4b2424b98b7cca1d8f8479f"
        Me.Text133.Name = "Text133"
        AddHandler Me.Text133.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text133__GetValue)
        Me.Text133.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text133.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text133.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text133.Interaction = Nothing
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text136
        '
        Me.Text136 = New Stimulsoft.Report.Components.StiText()
        Me.Text136.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.7, 0.15, 0.4, 0.15)
        AddHandler Me.Text136.BeforePrint, New System.EventHandler(AddressOf Me.Text136_Conditions)
        Me.Text136.Guid = "f34988c0e878448081aebee4dc3f181b"
        Me.Text136.Name = "Text136"
        AddHandler Me.Text136.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text136__GetValue)
        Me.Text136.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text136.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text136.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text136.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text136.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text136.Interaction = Nothing
        Me.Text136.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text136.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text136.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 0.29, 0.0, 0.0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.29, 0.0, 0.0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 0.29, 0.0, 0.0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 0.28, 0.0, 0.0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.28, 0.0, 0.0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.29, 10.96, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Guid = "01019a69a90d494282ed2a1e7961b366"
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, true, System.Drawing.Color.Black)
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 0.28, 0.0, 0.0)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "a5cd5b2b97d44692bd28d7044bd8998a"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 0.29, 0.0, 0.0)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "389e5a0e681345f29ae59c6fcaf682be"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.94, 0.28, 0.0, 0.0)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "faee54e4443f4354b697116eeae1aa1b"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 0.01, 0.0, 0.0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "a5cd5b2b97d44692bd28d7044bd8998a"
        Me.StartPointPrimitive16.Guid = Nothing
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 0.29, 0.0, 0.0)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0, 0.28, 0.0, 0.0)
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "60fc654cfd434843ab5569a25c4a96ee"
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.29, 0.0, 0.0)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "c74ca20615f44f56a29c342c4868dd24"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.67, 0.28, 0.0, 0.0)
        Me.EndPointPrimitive32.Name = "EndPointPrimitive32"
        Me.EndPointPrimitive32.ReferenceToGuid = "0e4b59b3eca94293855f33d5dfc29f75"
        Me.EndPointPrimitive32.Guid = Nothing
        Me.EndPointPrimitive32.Interaction = Nothing
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.35, 0.28, 0.0, 0.0)
        Me.EndPointPrimitive34.Name = "EndPointPrimitive34"
        Me.EndPointPrimitive34.ReferenceToGuid = "3471894030254042b19e16ae54adb392"
        Me.EndPointPrimitive34.Guid = Nothing
        Me.EndPointPrimitive34.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, -0.01, 0.0, 0.0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, -0.04, 0.0, 0.0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, -0.1, 0.0, 0.0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.1, 0.0, 0.0)
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "389e5a0e681345f29ae59c6fcaf682be"
        Me.StartPointPrimitive21.Guid = Nothing
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.94, -0.11, 0.0, 0.0)
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "faee54e4443f4354b697116eeae1aa1b"
        Me.StartPointPrimitive22.Guid = Nothing
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, -0.13, 0.0, 0.0)
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "032ea6597fbf4457b420f06a954da11c"
        Me.StartPointPrimitive17.Guid = Nothing
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, -0.1, 0.0, 0.0)
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "75249fb79e03473e91a569ba3a8a3c67"
        Me.StartPointPrimitive20.Guid = Nothing
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0, -0.03, 0.0, 0.0)
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "60fc654cfd434843ab5569a25c4a96ee"
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, -0.03, 0.0, 0.0)
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "c74ca20615f44f56a29c342c4868dd24"
        Me.StartPointPrimitive23.Guid = Nothing
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.67, -0.04, 0.0, 0.0)
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "0e4b59b3eca94293855f33d5dfc29f75"
        Me.StartPointPrimitive24.Guid = Nothing
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.35, -0.04, 0.0, 0.0)
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "3471894030254042b19e16ae54adb392"
        Me.StartPointPrimitive26.Guid = Nothing
        Me.StartPointPrimitive26.Interaction = Nothing
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1_Rendering)
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 3.96, 11.1, 0.41)
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text116
        '
        Me.Text116 = New Stimulsoft.Report.Components.StiText()
        Me.Text116.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.07, 0.15, 0.84, 0.15)
        Me.Text116.Guid = "72b23fe1193f4e48bd6c04ba1f8bc603"
        Me.Text116.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text116.Name = "Text116"
        AddHandler Me.Text116.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text116__GetValue)
        Me.Text116.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text116.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text116.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text116.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text116.Interaction = Nothing
        Me.Text116.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text116.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text116.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text116.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text112
        '
        Me.Text112 = New Stimulsoft.Report.Components.StiText()
        Me.Text112.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.53, 0.0, 0.77, 0.15)
        Me.Text112.Guid = "11e53b22b8614003a28f6de63773bd81"
        Me.Text112.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text112.Name = "Text112"
        AddHandler Me.Text112.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text112__GetValue)
        Me.Text112.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text112.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text112.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text112.Interaction = Nothing
        Me.Text112.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text112.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text112.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text112.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text114
        '
        Me.Text114 = New Stimulsoft.Report.Components.StiText()
        Me.Text114.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.58, 0.0, 0.66, 0.15)
        Me.Text114.Guid = "54c90b7e54c24d3faf91a1044923336e"
        Me.Text114.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text114.Name = "Text114"
        AddHandler Me.Text114.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text114__GetValue)
        Me.Text114.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text114.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text114.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text114.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text114.Interaction = Nothing
        Me.Text114.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text114.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text114.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text114.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text115
        '
        Me.Text115 = New Stimulsoft.Report.Components.StiText()
        Me.Text115.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.23, 0.0, 0.68, 0.15)
        Me.Text115.Guid = "d58d104bf7db4dbcbeb869e497e43463"
        Me.Text115.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text115.Name = "Text115"
        AddHandler Me.Text115.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text115__GetValue)
        Me.Text115.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text115.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text115.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text115.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text115.Interaction = Nothing
        Me.Text115.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text115.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text115.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text115.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text32
        '
        Me.Text32 = New Stimulsoft.Report.Components.StiText()
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.24, 0.0, 0.79, 0.15)
        Me.Text32.Guid = "32023d64c35647e59794382236dc5d18"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text32__GetValue)
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText()
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.3, 0.15, 0.72, 0.15)
        Me.Text33.Guid = "aa8db99e6da6489fb2fc6e426589e2ca"
        Me.Text33.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, true, False, " ")
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.36, 0.0, 0.69, 0.15)
        Me.Text44.Guid = "331a1ad5a45245ae8f59f8a8200eab10"
        Me.Text44.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.01, 0.01, 0.61, 0.15)
        Me.Text54.Guid = "fc8f6c4e17954afe8d135ee78534eb0a"
        Me.Text54.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text57
        '
        Me.Text57 = New Stimulsoft.Report.Components.StiText()
        Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.67, 0.0, 0.67, 0.16)
        Me.Text57.Guid = "4d4b901106384f699c50b810116f230d"
        Me.Text57.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text57.Name = "Text57"
        AddHandler Me.Text57.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text57__GetValue)
        Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text57.Interaction = Nothing
        Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text57.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text59
        '
        Me.Text59 = New Stimulsoft.Report.Components.StiText()
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.97, 0.0, 0.69, 0.16)
        Me.Text59.Guid = "0798da493ac14bd5b8aed69392482544"
        Me.Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text59.Name = "Text59"
        AddHandler Me.Text59.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text59__GetValue)
        Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text63
        '
        Me.Text63 = New Stimulsoft.Report.Components.StiText()
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.64, 0.01, 0.51, 0.15)
        Me.Text63.Guid = "5e2a2f123a90404fa2d6c56bc98700ac"
        Me.Text63.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text63__GetValue)
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text63.Interaction = Nothing
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text73
        '
        Me.Text73 = New Stimulsoft.Report.Components.StiText()
        Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.28, 0.0, 0.66, 0.15)
        Me.Text73.Guid = "3fccd74656c945b986165dc3a4e78ffd"
        Me.Text73.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text73.Name = "Text73"
        AddHandler Me.Text73.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text73__GetValue)
        Me.Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text73.Interaction = Nothing
        Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text73.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, false, " ")
        Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0.0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        InitializeComponent4()

    End Sub


End Class
