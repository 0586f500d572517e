Partial Class Jurnal_cumparari
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        Me.HorizontalLinePrimitive3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.17, 1.26, 0.01)
        Me.HorizontalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive3.Guid = "701c55002c644d37b8f68832e7e30041"
        Me.HorizontalLinePrimitive3.Name = "HorizontalLinePrimitive3"
        Me.HorizontalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive3.Interaction = Nothing
        Me.HorizontalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'PageHeader1
        '
        Me.PageHeader1.Guid = Nothing
        Me.PageHeader1.Interaction = Nothing
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeaderBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.07, 11.1, 0)
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeaderBand1.Guid = Nothing
        Me.GroupHeaderBand1.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand()
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.37, 11.1, 0.33)
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Name = "Data1"
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        Me.Data1.Sort = New String() {"ASC", "DATA", "ASC", "ORD0", "ASC", "ORD1"}
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        '
        'Text96
        '
        Me.Text96 = New Stimulsoft.Report.Components.StiText()
        Me.Text96.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.15, 1.54, 0.17)
        AddHandler Me.Text96.BeforePrint, New System.EventHandler(AddressOf Me.Text96_Conditions)
        Me.Text96.Name = "Text96"
        AddHandler Me.Text96.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text96__GetValue)
        Me.Text96.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text96.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text96.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text96.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text96.Guid = Nothing
        Me.Text96.Interaction = Nothing
        Me.Text96.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text96.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text96.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text97
        '
        Me.Text97 = New Stimulsoft.Report.Components.StiText()
        Me.Text97.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 0.16, 0.86, 0.15)
        AddHandler Me.Text97.BeforePrint, New System.EventHandler(AddressOf Me.Text97_Conditions)
        Me.Text97.Guid = "1bbf9218d6084bbebc552e484634ac4b"
        Me.Text97.Name = "Text97"
        AddHandler Me.Text97.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text97__GetValue)
        Me.Text97.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text97.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text97.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text97.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text97.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text97.Interaction = Nothing
        Me.Text97.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text97.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text97.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text99
        '
        Me.Text99 = New Stimulsoft.Report.Components.StiText()
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.84, 0.02, 0.54, 0.15)
        AddHandler Me.Text99.BeforePrint, New System.EventHandler(AddressOf Me.Text99_Conditions)
        Me.Text99.Guid = "1608497c401c46c292c8125c47aedeca"
        Me.Text99.Name = "Text99"
        AddHandler Me.Text99.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text99__GetValue)
        Me.Text99.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text99.Interaction = Nothing
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text103
        '
        Me.Text103 = New Stimulsoft.Report.Components.StiText()
        Me.Text103.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68, 0, 0.61, 0.15)
        Me.Text103.Guid = "7127fcfdc89d4b93826e2a7ff91fd7cc"
        Me.Text103.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text103.Name = "Text103"
        AddHandler Me.Text103.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text103__GetValue)
        Me.Text103.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text103.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text103.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text103.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text103.Interaction = Nothing
        Me.Text103.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text103.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text103.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text103.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text105
        '
        Me.Text105 = New Stimulsoft.Report.Components.StiText()
        Me.Text105.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68, 0.15, 0.61, 0.15)
        Me.Text105.Guid = "eb08fe87460740b3828a0f2e421b644c"
        Me.Text105.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text105.Name = "Text105"
        AddHandler Me.Text105.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text105__GetValue)
        Me.Text105.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text105.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text105.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text105.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text105.Interaction = Nothing
        Me.Text105.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text105.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text105.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text105.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text107
        '
        Me.Text107 = New Stimulsoft.Report.Components.StiText()
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.49, 0.15, 0.6, 0.15)
        AddHandler Me.Text107.BeforePrint, New System.EventHandler(AddressOf Me.Text107_Conditions)
        Me.Text107.Guid = "4c36aeae977b4a579cba39a356e8662b"
        Me.Text107.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text107.Name = "Text107"
        AddHandler Me.Text107.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text107__GetValue)
        Me.Text107.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text107.Interaction = Nothing
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("d", " ")
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text108
        '
        Me.Text108 = New Stimulsoft.Report.Components.StiText()
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.1, 0, 0.56, 0.15)
        AddHandler Me.Text108.BeforePrint, New System.EventHandler(AddressOf Me.Text108_Conditions)
        Me.Text108.Guid = "308d3a49244f4aeca1dd881189c4b450"
        Me.Text108.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text108.Name = "Text108"
        AddHandler Me.Text108.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text108__GetValue)
        Me.Text108.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text108.Interaction = Nothing
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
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
        Me.Shape1.ShapeType = New Stimulsoft.Report.Components.ShapeTypes.StiOvalShapeType
        '
        'Shape2
        '
        Me.Shape2 = New Stimulsoft.Report.Components.StiShape()
        Me.Shape2.BorderColor = System.Drawing.Color.Black
        Me.Shape2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.04, 0.04, 0.06)
        AddHandler Me.Shape2.BeforePrint, New System.EventHandler(AddressOf Me.Shape2_Conditions)
        Me.Shape2.Guid = "8b055fc8df1e412daa64f8a8fe1a7007"
        Me.Shape2.Name = "Shape2"
        Me.Shape2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Green)
        Me.Shape2.Interaction = Nothing
        Me.Shape2.ShapeType = New Stimulsoft.Report.Components.ShapeTypes.StiRectangleShapeType
        '
        'Text111
        '
        Me.Text111 = New Stimulsoft.Report.Components.StiText()
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.96, 0.02, 0.59, 0.15)
        AddHandler Me.Text111.BeforePrint, New System.EventHandler(AddressOf Me.Text111_Conditions)
        Me.Text111.Guid = "b8ebcdb96c654a70b75020c60f09479d"
        Me.Text111.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text111.Name = "Text111"
        AddHandler Me.Text111.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text111__GetValue)
        Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text98
        '
        Me.Text98 = New Stimulsoft.Report.Components.StiText()
        Me.Text98.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.35, 0, 1.49, 0.15)
        AddHandler Me.Text98.BeforePrint, New System.EventHandler(AddressOf Me.Text98_Conditions)
        Me.Text98.Guid = "8d696f2fe570401bad1ac8600c4d4fa5"
        Me.Text98.Name = "Text98"
        AddHandler Me.Text98.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text98__GetValue)
        Me.Text98.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text98.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text98.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text98.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text98.Interaction = Nothing
        Me.Text98.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text98.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text98.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 0, False, False, " ")
        Me.Text98.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text100
        '
        Me.Text100 = New Stimulsoft.Report.Components.StiText()
        Me.Text100.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.41, 0.01, 0.78, 0.15)
        AddHandler Me.Text100.BeforePrint, New System.EventHandler(AddressOf Me.Text100_Conditions)
        Me.Text100.Guid = "7ca5cc569851459f9c811cfb8024e866"
        Me.Text100.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text100.Name = "Text100"
        AddHandler Me.Text100.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text100__GetValue)
        Me.Text100.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text100.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text100.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text100.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text100.Interaction = Nothing
        Me.Text100.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text100.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text100.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text100.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text101
        '
        Me.Text101 = New Stimulsoft.Report.Components.StiText()
        Me.Text101.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0, 0.26, 0.15)
        Me.Text101.Guid = "9d0efdde76c44c488f980c895ac725fd"
        Me.Text101.Name = "Text101"
        AddHandler Me.Text101.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text101__GetValue)
        Me.Text101.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text101.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text101.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text101.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text101.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text101.Interaction = Nothing
        Me.Text101.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text101.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text101.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText()
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.19, 0, 0.63, 0.15)
        AddHandler Me.Text9.BeforePrint, New System.EventHandler(AddressOf Me.Text9_Conditions)
        Me.Text9.Guid = "56961bd202ce41a188afdfad50799144"
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.19, 0.15, 0.63, 0.15)
        AddHandler Me.Text13.BeforePrint, New System.EventHandler(AddressOf Me.Text13_Conditions)
        Me.Text13.Guid = "84423d52aa5b4d4bbc057b67667891d8"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.85, 0, 0.61, 0.15)
        AddHandler Me.Text17.BeforePrint, New System.EventHandler(AddressOf Me.Text17_Conditions)
        Me.Text17.Guid = "f5b354773ce64a9b8033ce31dd17e7ed"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText()
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.85, 0.15, 0.61, 0.15)
        AddHandler Me.Text40.BeforePrint, New System.EventHandler(AddressOf Me.Text40_Conditions)
        Me.Text40.Guid = "e927ac1d255c4b8eb0d6f7a2c99390f4"
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text3
        '
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.47, 0.01, 0.63, 0.17)
        AddHandler Me.Text3.BeforePrint, New System.EventHandler(AddressOf Me.Text3_Conditions)
        Me.Text3.Guid = "1e8c9346600f47a982c5883e2f9b30b2"
        Me.Text3.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText()
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.26, 0.14, 0.4, 0.15)
        AddHandler Me.Text53.BeforePrint, New System.EventHandler(AddressOf Me.Text53_Conditions)
        Me.Text53.Guid = "c9f7ba994b6049fe941a20cbe6870718"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text53__GetValue)
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText()
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.62, 0.01, 0.66, 0.15)
        AddHandler Me.Text76.BeforePrint, New System.EventHandler(AddressOf Me.Text76_Conditions)
        Me.Text76.Guid = "bb44a2c50af24e0081ad4ce63515c798"
        Me.Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text76__GetValue)
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text78
        '
        Me.Text78 = New Stimulsoft.Report.Components.StiText()
        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.62, 0.15, 0.67, 0.15)
        AddHandler Me.Text78.BeforePrint, New System.EventHandler(AddressOf Me.Text78_Conditions)
        Me.Text78.Guid = "19c5f45827d747738f5b27abc380afe8"
        Me.Text78.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text78.Name = "Text78"
        AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text78.Interaction = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text79
        '
        Me.Text79 = New Stimulsoft.Report.Components.StiText()
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.24, 0, 0.77, 0.15)
        AddHandler Me.Text79.BeforePrint, New System.EventHandler(AddressOf Me.Text79_Conditions)
        Me.Text79.Guid = "3c88778bf6034072a2aff66cb3ecd4e9"
        Me.Text79.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text79.Name = "Text79"
        AddHandler Me.Text79.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text79__GetValue)
        Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text79.Interaction = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText()
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.32, 0.15, 0.69, 0.15)
        AddHandler Me.Text80.BeforePrint, New System.EventHandler(AddressOf Me.Text80_Conditions)
        Me.Text80.Guid = "bef753aaa8f54ca6881e1c69125a371a"
        Me.Text80.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text80__GetValue)
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text88
        '
        Me.Text88 = New Stimulsoft.Report.Components.StiText()
        Me.Text88.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.86, 0.16, 0.72, 0.15)
        AddHandler Me.Text88.BeforePrint, New System.EventHandler(AddressOf Me.Text88_Conditions)
        Me.Text88.Guid = "23393b5a4c834616a7b987e57ebf558e"
        Me.Text88.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text88.Name = "Text88"
        AddHandler Me.Text88.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text88__GetValue)
        Me.Text88.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text88.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text88.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text88.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text88.Interaction = Nothing
        Me.Text88.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text88.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text88.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text88.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text90
        '
        Me.Text90 = New Stimulsoft.Report.Components.StiText()
        Me.Text90.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.88, 0, 0.7, 0.15)
        AddHandler Me.Text90.BeforePrint, New System.EventHandler(AddressOf Me.Text90_Conditions)
        Me.Text90.Guid = "f16edffb00db412ea657a0ececa675ff"
        Me.Text90.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text90.Name = "Text90"
        AddHandler Me.Text90.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text90__GetValue)
        Me.Text90.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text90.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text90.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text90.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text90.Interaction = Nothing
        Me.Text90.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text90.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text90.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text90.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text93
        '
        Me.Text93 = New Stimulsoft.Report.Components.StiText()
        Me.Text93.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.61, 0.02, 0.62, 0.15)
        AddHandler Me.Text93.BeforePrint, New System.EventHandler(AddressOf Me.Text93_Conditions)
        Me.Text93.Guid = "27d8c5d4575e4968bf7e05b632021393"
        Me.Text93.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text93.Name = "Text93"
        AddHandler Me.Text93.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text93__GetValue)
        Me.Text93.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text93.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text93.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text93.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text93.Interaction = Nothing
        Me.Text93.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text93.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text93.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text93.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text119
        '
        Me.Text119 = New Stimulsoft.Report.Components.StiText()
        Me.Text119.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.63, 0.17, 0.61, 0.15)
        AddHandler Me.Text119.BeforePrint, New System.EventHandler(AddressOf Me.Text119_Conditions)
        Me.Text119.Guid = "53b72d3b93bd4133b698979d05b8d174"
        Me.Text119.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text119.Name = "Text119"
        AddHandler Me.Text119.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text119__GetValue)
        Me.Text119.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text119.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text119.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text119.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text119.Interaction = Nothing
        Me.Text119.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text119.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text119.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text119.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text32
        '
        Me.Text32 = New Stimulsoft.Report.Components.StiText()
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.28, 0.01, 0.57, 0.15)
        AddHandler Me.Text32.BeforePrint, New System.EventHandler(AddressOf Me.Text32_Conditions)
        Me.Text32.Guid = "2409c83b6dea4d14a7c504fd2677c592"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text32__GetValue)
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text121
        '
        Me.Text121 = New Stimulsoft.Report.Components.StiText()
        Me.Text121.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.28, 0.16, 0.57, 0.15)
        AddHandler Me.Text121.BeforePrint, New System.EventHandler(AddressOf Me.Text121_Conditions)
        Me.Text121.Guid = "691f0157dccf4507bead0522049df908"
        Me.Text121.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text121.Name = "Text121"
        AddHandler Me.Text121.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text121__GetValue)
        Me.Text121.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text121.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text121.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text121.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text121.Interaction = Nothing
        Me.Text121.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text121.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text121.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text121.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'pnlLaTotNE
        '
        Me.pnlLaTotNE = New Stimulsoft.Report.Components.StiPanel()
        Me.pnlLaTotNE.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, -0.01, 0.65, 0.33)
        AddHandler Me.pnlLaTotNE.BeforePrint, New System.EventHandler(AddressOf Me.pnlLaTotNE_Conditions)
        Me.pnlLaTotNE.Name = "pnlLaTotNE"
        Me.pnlLaTotNE.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.pnlLaTotNE.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text104
        '
        Me.Text104 = New Stimulsoft.Report.Components.StiText()
        Me.Text104.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.01, 0.6, 0.2)
        Me.Text104.Guid = "91aee7f5d28e48e89aa0f55cc7328b69"
        Me.Text104.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text104.Name = "Text104"
        AddHandler Me.Text104.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text104__GetValue)
        Me.Text104.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text104.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text104.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text104.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text104.Interaction = Nothing
        Me.Text104.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text104.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text104.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text104.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text106
        '
        Me.Text106 = New Stimulsoft.Report.Components.StiText()
        Me.Text106.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.05, 0.18, 0.6, 0.15)
        Me.Text106.Guid = "69b7c204df564d44982b1debd2001685"
        Me.Text106.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text106.Name = "Text106"
        AddHandler Me.Text106.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text106__GetValue)
        Me.Text106.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text106.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text106.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text106.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text106.Interaction = Nothing
        Me.Text106.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text106.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text106.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text106.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.63, 0.32, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "75249fb79e03473e91a569ba3a8a3c67"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'pnlLaTotNE
        '
        Me.pnlLaTotNE.Guid = Nothing
        Me.pnlLaTotNE.Interaction = Nothing
        '
        'Text133
        '
        Me.Text133 = New Stimulsoft.Report.Components.StiText()
        Me.Text133.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.97, 0.18, 0.21, 0.15)
        AddHandler Me.Text133.BeforePrint, New System.EventHandler(AddressOf Me.Text133_Conditions)
        Me.Text133.Guid = "736e3c219bbc4f348c7bc282cf47c665"
        Me.Text133.Name = "Text133"
        AddHandler Me.Text133.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text133__GetValue)
        Me.Text133.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text133.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text133.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text133.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text133.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text133.Interaction = Nothing
        Me.Text133.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text133.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text133.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text136
        '
        Me.Text136 = New Stimulsoft.Report.Components.StiText()
        Me.Text136.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.5, 0.17, 0.4, 0.15)
        AddHandler Me.Text136.BeforePrint, New System.EventHandler(AddressOf Me.Text136_Conditions)
        Me.Text136.Guid = "41fac16c45ad43ff99b2462a18880a7a"
        Me.Text136.Name = "Text136"
        AddHandler Me.Text136.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text136__GetValue)
        Me.Text136.TextQuality = Stimulsoft.Report.Components.StiTextQuality.Wysiwyg
        Me.Text136.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text136.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text136.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text136.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text136.Interaction = Nothing
        Me.Text136.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text136.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text136.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0.31, 0, 0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.46, 0.3, 0, 0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66, 0.31, 0, 0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.48, 0.3, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.31, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0.31, 10.96, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Guid = "01019a69a90d494282ed2a1e7961b366"
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.58, 0.31, 0, 0)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "389e5a0e681345f29ae59c6fcaf682be"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.26, 0.3, 0, 0)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "faee54e4443f4354b697116eeae1aa1b"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0, 0, 0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66, 0, 0, 0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 0, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 0.31, 0, 0)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, 0.31, 0, 0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "b4d6b682012d43a4bbd0b55a30b4bba0"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.88, 0.31, 0, 0)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "d3340db878fb42449b683108eac29a99"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.59, 0.31, 0, 0)
        Me.EndPointPrimitive34.Name = "EndPointPrimitive34"
        Me.EndPointPrimitive34.ReferenceToGuid = "647699a2400b47b18a031f2aa8ea9a7e"
        Me.EndPointPrimitive34.Guid = Nothing
        Me.EndPointPrimitive34.Interaction = Nothing
        '
        'EndPointPrimitive35
        '
        Me.EndPointPrimitive35 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.29, 0.31, 0, 0)
        Me.EndPointPrimitive35.Name = "EndPointPrimitive35"
        Me.EndPointPrimitive35.ReferenceToGuid = "133ca82d2d324905ba7cd81fe4c54c46"
        Me.EndPointPrimitive35.Guid = Nothing
        Me.EndPointPrimitive35.Interaction = Nothing
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, 0.31, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "032ea6597fbf4457b420f06a954da11c"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.09, 0.3, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "4e1439ada05c4ee89e8bfa52450c98b7"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.48, 0, 0, 0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.46, -0.01, 0, 0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, -0.1, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.58, -0.09, 0, 0)
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "389e5a0e681345f29ae59c6fcaf682be"
        Me.StartPointPrimitive21.Guid = Nothing
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.26, -0.1, 0, 0)
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "faee54e4443f4354b697116eeae1aa1b"
        Me.StartPointPrimitive22.Guid = Nothing
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, -0.13, 0, 0)
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "032ea6597fbf4457b420f06a954da11c"
        Me.StartPointPrimitive17.Guid = Nothing
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.93, -0.08, 0, 0)
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "75249fb79e03473e91a569ba3a8a3c67"
        Me.StartPointPrimitive20.Guid = Nothing
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.83, -0.01, 0, 0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "b4d6b682012d43a4bbd0b55a30b4bba0"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.88, -0.11, 0, 0)
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "d3340db878fb42449b683108eac29a99"
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.59, -0.1, 0, 0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "647699a2400b47b18a031f2aa8ea9a7e"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.29, -0.1, 0, 0)
        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"
        Me.StartPointPrimitive32.ReferenceToGuid = "133ca82d2d324905ba7cd81fe4c54c46"
        Me.StartPointPrimitive32.Guid = Nothing
        Me.StartPointPrimitive32.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.09, -0.01, 0, 0)
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "4e1439ada05c4ee89e8bfa52450c98b7"
        Me.StartPointPrimitive16.Guid = Nothing
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'Data1
        '
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1_Rendering)
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooterBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4, 11.1, 0.64)
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text116
        '
        Me.Text116 = New Stimulsoft.Report.Components.StiText()
        Me.Text116.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.42, 0.14, 0.89, 0.15)
        Me.Text116.Guid = "72b23fe1193f4e48bd6c04ba1f8bc603"
        Me.Text116.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text116.Name = "Text116"
        AddHandler Me.Text116.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text116__GetValue)
        Me.Text116.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text116.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text116.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text116.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text116.Interaction = Nothing
        Me.Text116.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text116.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text116.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text116.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text44
        '
        Me.Text44 = New Stimulsoft.Report.Components.StiText()
        Me.Text44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.15, 0.14, 0.67, 0.15)
        Me.Text44.Guid = "48ac2b4bbb7e4a5e8a096c509fefd00d"
        Me.Text44.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text44.Name = "Text44"
        AddHandler Me.Text44.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text44__GetValue)
        Me.Text44.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text44.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text44.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text44.Interaction = Nothing
        Me.Text44.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text44.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text44.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text44.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText()
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.86, 0.14, 0.6, 0.15)
        Me.Text52.Guid = "d2cfd3491a7744c99900e01dffdd2bd4"
        Me.Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        '
        'Jurnal_cumparari
        '
        Me.InitializeComponent4()

    End Sub

End Class
