Option Infer Off
Option Strict Off
Option Explicit On

Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System.ComponentModel
Imports System.Drawing

Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

#Region " Designer generated code "

    Public Sub InitializeComponent2()
        '
        'Text39
        '
        Me.Text39.Guid = Nothing
        Me.Text39.Interaction = Nothing
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 4, "", 3, True, False, " ")
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text32
        '
        Me.Text32 = New Stimulsoft.Report.Components.StiText()
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.04, 0.0, 0.7, 0.2)
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.Name = "Text32"
        AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text32__GetValue)
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text32.Guid = Nothing
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText()
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.33, 0.0, 0.7, 0.2)
        Me.Text37.Guid = "bf5c28d0aece440da298866187ce0200"
        Me.Text37.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text37__GetValue)
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 4, "", 3, True, False, " ")
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText()
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.71, 0.0, 0.7, 0.2)
        Me.Text49.Guid = "2f99650727134c77b8dee6e4976c4921"
        Me.Text49.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text49__GetValue)
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText()
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.8, 0.0, 0.77, 0.2)
        Me.Text42.Guid = "5fc3cc779bb04b65bf715e9b9652d94e"
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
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
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 3.4, 11.29, 0.3)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.White)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText()
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.19, 0.0, 1.0, 0.2)
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text12__GetValue)
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Guid = Nothing
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.19, 0.0, 9.41, 0.2)
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Guid = Nothing
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text48
        '
        Me.Text48 = New Stimulsoft.Report.Components.StiText()
        Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.04, 0.0, 0.7, 0.2)
        Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text48.Name = "Text48"
        AddHandler Me.Text48.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text48__GetValue)
        Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text48.Guid = Nothing
        Me.Text48.Interaction = Nothing
        Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text51
        '
        Me.Text51 = New Stimulsoft.Report.Components.StiText()
        Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.62, 0.01, 0.78, 0.2)
        Me.Text51.Guid = "3772d9758fa44e40aceb6e76b40304a5"
        Me.Text51.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text51.Name = "Text51"
        AddHandler Me.Text51.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text51__GetValue)
        Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text51.Interaction = Nothing
        Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text51.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text59
        '
        Me.Text59 = New Stimulsoft.Report.Components.StiText()
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.8, 0.0, 0.77, 0.2)
        Me.Text59.Guid = "8555007c19c34202bbe7b7f28f0f7d2c"
        Me.Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text59.Name = "Text59"
        AddHandler Me.Text59.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text59__GetValue)
        Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        '
        'GroupFooter2
        '
        Me.GroupFooter2 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 4.0, 11.29, 0.3)
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter2.Brush = New Stimulsoft.Base.Drawing.StiEmptyBrush()
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.19, 0.0, 1.15, 0.2)
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Guid = Nothing
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.34, 0.0, 9.26, 0.2)
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text17.Guid = Nothing
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text50
        '
        Me.Text50 = New Stimulsoft.Report.Components.StiText()
        Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.04, 0.0, 0.7, 0.2)
        Me.Text50.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text50.Name = "Text50"
        AddHandler Me.Text50.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text50__GetValue)
        Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text50.Guid = Nothing
        Me.Text50.Interaction = Nothing
        Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text50.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText()
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.62, 0.02, 0.78, 0.2)
        Me.Text53.Guid = "5df71c7a5fc8434eada1bfd845c68f9d"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text53__GetValue)
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text60
        '
        Me.Text60 = New Stimulsoft.Report.Components.StiText()
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.8, 0.0, 0.77, 0.2)
        Me.Text60.Guid = "1a4d4ac23aaa4dc38f78e721fd80b730"
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text60__GetValue)
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Guid = Nothing
        Me.GroupFooter2.Interaction = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 4.6, 11.29, 1.2)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text56
        '
        Me.Text56 = New Stimulsoft.Report.Components.StiText()
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.02, 0.85, 1.15, 0.25)
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text56.Guid = Nothing
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText()
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.95, 0.0, 0.8, 0.2)
        Me.Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text52__GetValue)
        Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text52.Guid = Nothing
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.19, 0.0, 1.85, 0.2)
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text54__GetValue)
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text54.Guid = Nothing
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Me.Text55 = New Stimulsoft.Report.Components.StiText()
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8, 0.85, 0.8, 0.25)
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text55__GetValue)
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text55.Guid = Nothing
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text57
        '
        Me.Text57 = New Stimulsoft.Report.Components.StiText()
        Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.61, 0.75, 0.55, 0.25)
        Me.Text57.Name = "Text57"
        AddHandler Me.Text57.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text57__GetValue)
        Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text57.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text57.Guid = Nothing
        Me.Text57.Interaction = Nothing
        Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text58
        '
        Me.Text58 = New Stimulsoft.Report.Components.StiText()
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.39, 0.01, 1.02, 0.2)
        Me.Text58.Guid = "eca111341ccc4b1e9522dca5372527bd"
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text58__GetValue)
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText()
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.77, 0.0, 0.8, 0.2)
        Me.Text61.Guid = "f83d5fca8dba4eb6ab0344c00b6d3cf2"
        Me.Text61.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Text61__GetValue)
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0.0, 0.0, 0.0, 0.0)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 1.0, 2.05, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Guid = Nothing
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.95, 1.0, 2.05, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Guid = Nothing
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.35, 1.0, 1.65, 0.01)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Guid = Nothing
        Me.HorizontalLine3.Interaction = Nothing
        Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'Rectangle1
        '
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.19, 0.98, 10.41, 0.41)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.44, 0.98, 0.01, 0.41)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.83, 0.98, 0.01, 0.41)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.64, 0.98, 0.01, 0.41)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.0, 0.98, 0.01, 0.41)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine5
        '
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.41, 0.98, 0.01, 0.41)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.58, 0.98, 0.01, 0.41)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "00b31b1ceaeb41c0ac89aaae0f071e26"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine7
        '
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.33, 0.98, 0.01, 0.41)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "9a92b1d7e3524920b13d045a89d81554"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine8
        '
        Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.88, 0.98, 0.01, 0.41)
        Me.VerticalLine8.Color = System.Drawing.Color.Black
        Me.VerticalLine8.Guid = "708bf752afae4a90bf4b88bceeb4bd38"
        Me.VerticalLine8.Name = "VerticalLine8"
        Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8.Interaction = Nothing
        Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine9
        '
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.07, 0.98, 0.01, 0.41)
        Me.VerticalLine9.Color = System.Drawing.Color.Black
        Me.VerticalLine9.Guid = "f4fc1ed63a234bb7b894280e9ba7bb68"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.1, 0.98, 0.01, 0.42)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "b2c46e155f72426a8a59328291acdd6d"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.68, 0.98, 0.01, 0.4)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "7b84d9ec8bff478a9e9e88ba09e350ff"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.69, 0.98, 0.01, 0.41)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "c039d27296f54222b44ba72ea903aa77"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.01, 0.39, 0.09, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(255, 255, 192, 192))
        '
        'Lista_stoc_PrinterSettings
        '
        Me.Lista_stoc_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        '
        'PrinterSettings
        '
        Me.PrinterSettings = Me.Lista_stoc_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.PageHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.PageHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.PageHeader1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.PageHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.PageHeader1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.PageHeader1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.PageHeader1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.PageHeader1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.PageHeader1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.PageHeader1
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.PageHeader1
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.PageHeader1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.PageHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.PageHeader1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.PageHeader1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.PageHeader1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.PageHeader1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.PageHeader1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeader1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeader1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.PageHeader1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.PageHeader1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.PageHeader1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.PageHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Page1
        Me.GroupHeader2.Page = Me.Page1
        Me.GroupHeader2.Parent = Me.Page1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupHeader2
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeader2
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.GroupHeader2
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Data1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Data1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.Data1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Data1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.Data1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.Data1
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.Data1
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.GroupFooter1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupFooter1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.GroupFooter1
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.GroupFooter1
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.GroupFooter1
        Me.GroupFooter2.Page = Me.Page1
        Me.GroupFooter2.Parent = Me.Page1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupFooter2
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupFooter2
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.GroupFooter2
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.GroupFooter2
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.GroupFooter2
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.ReportSummary1
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.ReportSummary1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.ReportSummary1
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.ReportSummary1
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.ReportSummary1
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.ReportSummary1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.ReportSummary1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.ReportSummary1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.ReportSummary1
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.ReportSummary1
        Me.Rectangle1.Page = Me.Page1
        Me.Rectangle1.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine3.Page = Me.Page1
        Me.VerticalLine3.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.VerticalLine5.Page = Me.Page1
        Me.VerticalLine5.Parent = Me.Page1
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        Me.VerticalLine7.Page = Me.Page1
        Me.VerticalLine7.Parent = Me.Page1
        Me.VerticalLine8.Page = Me.Page1
        Me.VerticalLine8.Parent = Me.Page1
        Me.VerticalLine9.Page = Me.Page1
        Me.VerticalLine9.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        '
        'GroupHeader1
        '
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        '
        'GroupHeader2
        '
        AddHandler Me.GroupHeader2.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader2__BeginRender)
        AddHandler Me.GroupHeader2.EndRender, New System.EventHandler(AddressOf Me.GroupHeader2__EndRender)
        '
        'Data1
        '
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        AddHandler Me.Data1.GetFilter, New Stimulsoft.Report.Events.StiFilterEventHandler(AddressOf Me.Data1__GetFilter)
        '
        'Me
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Lista_stocWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Me.Text48_Sum, Me.Text51_Sum, Me.Text59_Sum, Me.Text50_Sum, Me.Text53_Sum, Me.Text60_Sum, Me.Text52_Sum, Me.Text58_Sum, Me.Text61_Sum}
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text43, Me.Text46, Me.Text47})
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text18, Me.Text20, Me.Text21, Me.Text22, Me.Text23, Me.Text25, Me.Text26, Me.Text28, Me.Text29, Me.Text30, Me.Text33, Me.Text36, Me.Text40, Me.Text41, Me.Text35, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive10, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.EndPointPrimitive10, Me.StartPointPrimitive1, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive12, Me.EndPointPrimitive12})
        Me.GroupHeader2.Components.Clear()
        Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text14, Me.Text15, Me.Text34})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text11})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text9, Me.Text19, Me.Text24, Me.Text27, Me.Text31, Me.Text39, Me.Text32, Me.Text37, Me.Text49, Me.Text42})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text48, Me.Text51, Me.Text59})
        Me.GroupFooter2.Components.Clear()
        Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text17, Me.Text50, Me.Text53, Me.Text60})
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text52, Me.Text54, Me.Text55, Me.Text57, Me.Text58, Me.Text61, Me.HorizontalLine1, Me.HorizontalLine2, Me.HorizontalLine3})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text6, Me.GroupHeader2, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.GroupFooter2, Me.ReportSummary1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive2})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.stoc.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INTRAT", "INTRAT", "INTRAT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IESIT", "IESIT", "IESIT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R_I", "R_I", "R_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R_E", "R_E", "R_E", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PR_TVA", "PR_TVA", "PR_TVA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", GetType(Decimal))})
        Me.DataSources.Add(Me.stoc)
    End Sub

#End Region
End Class
