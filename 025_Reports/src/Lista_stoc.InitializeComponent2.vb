Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components

Partial Public Class Lista_stoc
  Inherits StiReport

  Public Sub InitializeComponent2()
    AddHandler Text13.GetValue, AddressOf Me.Text13__GetValue
    Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
    Me.Text13.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text13.Guid = Nothing
    Me.Text13.Interaction = Nothing
    Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text48 = New Stimulsoft.Report.Components.StiText()
    Me.Text48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.9, 0, 0.7, 0.2)
    Me.Text48.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text48.Name = "Text48"
    AddHandler Text48.GetValue, AddressOf Me.Text48__GetValue
    Me.Text48.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text48.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text48.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text48.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
    Me.Text48.Guid = Nothing
    Me.Text48.Interaction = Nothing
    Me.Text48.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text48.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text48.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
    Me.Text48.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text43 = New Stimulsoft.Report.Components.StiText()
    Me.Text43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5, 0, 0.8, 0.2)
    Me.Text43.Guid = "8282d31b61b645c39b2e5dfaf65b4cd7"
    Me.Text43.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text43.Name = "Text43"
    AddHandler Text43.GetValue, AddressOf Me.Text43__GetValue
    Me.Text43.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text43.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text43.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text43.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
    Me.Text43.Interaction = Nothing
    Me.Text43.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text43.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text43.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
    Me.Text43.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.GroupFooter1.Guid = Nothing
    Me.GroupFooter1.Interaction = Nothing
    Me.GroupFooter2 = New Stimulsoft.Report.Components.StiGroupFooterBand()
    Me.GroupFooter2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4, 11.29, 0.3)
    Me.GroupFooter2.Name = "GroupFooter2"
    Me.GroupFooter2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.GroupFooter2.Brush = New Stimulsoft.Base.Drawing.StiEmptyBrush()
    Me.Text16 = New Stimulsoft.Report.Components.StiText()
    Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0, 1.14, 0.2)
    Me.Text16.Name = "Text16"
    AddHandler Text16.GetValue, AddressOf Me.Text16__GetValue
    Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
    Me.Text16.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text16.Guid = Nothing
    Me.Text16.Interaction = Nothing
    Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text17 = New Stimulsoft.Report.Components.StiText()
    Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.87, 0, 7.77, 0.2)
    Me.Text17.Name = "Text17"
    AddHandler Text17.GetValue, AddressOf Me.Text17__GetValue
    Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
    Me.Text17.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text17.Guid = Nothing
    Me.Text17.Interaction = Nothing
    Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text50 = New Stimulsoft.Report.Components.StiText()
    Me.Text50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.9, 0, 0.7, 0.2)
    Me.Text50.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text50.Name = "Text50"
    AddHandler Text50.GetValue, AddressOf Me.Text50__GetValue
    Me.Text50.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text50.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text50.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text50.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
    Me.Text50.Guid = Nothing
    Me.Text50.Interaction = Nothing
    Me.Text50.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text50.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text50.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
    Me.Text50.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text59 = New Stimulsoft.Report.Components.StiText()
    Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.34, 0, 0.54, 0.2)
    Me.Text59.Guid = "fc8a151afe944e1a88c48bf4291a4069"
    Me.Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
    Me.Text59.Name = "Text59"
    AddHandler Text59.GetValue, AddressOf Me.Text59__GetValue
    Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
    Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
    Me.Text59.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text59.Interaction = Nothing
    Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text49 = New Stimulsoft.Report.Components.StiText()
    Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5, 0, 0.8, 0.2)
    Me.Text49.Guid = "798a354c39984128a747291502616cfa"
    Me.Text49.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text49.Name = "Text49"
    AddHandler Text49.GetValue, AddressOf Me.Text49__GetValue
    Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text49.Font = New System.Drawing.Font("Arial", 8, System.Drawing.FontStyle.Bold)
    Me.Text49.Interaction = Nothing
    Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text49.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
    Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.GroupFooter2.Guid = Nothing
    Me.GroupFooter2.Interaction = Nothing
    Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
    Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4.6, 11.29, 1.2)
    Me.ReportSummary1.Name = "ReportSummary1"
    Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text56 = New Stimulsoft.Report.Components.StiText()
    Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.95, 0.84, 1.8, 0.25)
    Me.Text56.Name = "Text56"
    AddHandler Text56.GetValue, AddressOf Me.Text56__GetValue
    Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text56.Font = New System.Drawing.Font("Arial", 9)
    Me.Text56.Guid = Nothing
    Me.Text56.Interaction = Nothing
    Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text52 = New Stimulsoft.Report.Components.StiText()
    Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.6, 0, 1, 0.2)
    Me.Text52.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text52.Name = "Text52"
    AddHandler Text52.GetValue, AddressOf Me.Text52__GetValue
    Me.Text52.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text52.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text52.Guid = Nothing
    Me.Text52.Interaction = Nothing
    Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text52.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
    Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text54 = New Stimulsoft.Report.Components.StiText()
    Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0, 1.85, 0.2)
    Me.Text54.Name = "Text54"
    AddHandler Text54.GetValue, AddressOf Me.Text54__GetValue
    Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text54.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text54.Guid = Nothing
    Me.Text54.Interaction = Nothing
    Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text55 = New Stimulsoft.Report.Components.StiText()
    Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.84, 0.8, 0.25)
    Me.Text55.Name = "Text55"
    AddHandler Text55.GetValue, AddressOf Me.Text55__GetValue
    Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text55.Font = New System.Drawing.Font("Arial", 9)
    Me.Text55.Guid = Nothing
    Me.Text55.Interaction = Nothing
    Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text57 = New Stimulsoft.Report.Components.StiText()
    Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.22, 0.84, 0.55, 0.25)
    Me.Text57.Name = "Text57"
    AddHandler Text57.GetValue, AddressOf Me.Text57__GetValue
    Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text57.Font = New System.Drawing.Font("Arial", 9)
    Me.Text57.Guid = Nothing
    Me.Text57.Interaction = Nothing
    Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.Text51 = New Stimulsoft.Report.Components.StiText()
    Me.Text51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 0, 1, 0.2)
    Me.Text51.Guid = "f149f2bfa2644ffe8b25d9d8ca272629"
    Me.Text51.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
    Me.Text51.Name = "Text51"
    AddHandler Text51.GetValue, AddressOf Me.Text51__GetValue
    Me.Text51.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
    Me.Text51.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
    Me.Text51.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
    Me.Text51.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text51.Interaction = Nothing
    Me.Text51.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
    Me.Text51.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
    Me.Text51.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, "", 3, True, False, " ")
    Me.Text51.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
    Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2, 1, 1.95, 0.01)
    Me.HorizontalLine1.Color = System.Drawing.Color.Black
    Me.HorizontalLine1.Name = "HorizontalLine1"
    Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLine1.Guid = Nothing
    Me.HorizontalLine1.Interaction = Nothing
    Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 1, 2.25, 0.01)
    Me.HorizontalLine2.Color = System.Drawing.Color.Black
    Me.HorizontalLine2.Name = "HorizontalLine2"
    Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLine2.Guid = Nothing
    Me.HorizontalLine2.Interaction = Nothing
    Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
    Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.79, 1, 1.75, 0.01)
    Me.HorizontalLine3.Color = System.Drawing.Color.Black
    Me.HorizontalLine3.Name = "HorizontalLine3"
    Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.HorizontalLine3.Guid = Nothing
    Me.HorizontalLine3.Interaction = Nothing
    Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.ReportSummary1.Guid = Nothing
    Me.ReportSummary1.Interaction = Nothing
    Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
    Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25, 0.95, 9.41, 0.41)
    Me.Rectangle1.Color = System.Drawing.Color.Black
    Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
    Me.Rectangle1.Name = "Rectangle1"
    Me.Rectangle1.Interaction = Nothing
    Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.6, 0.95, 0.01, 0.4)
    Me.VerticalLine1.Color = System.Drawing.Color.Black
    Me.VerticalLine1.Guid = "07a74cb43ab84eb8b10f28df275cb1cf"
    Me.VerticalLine1.Name = "VerticalLine1"
    Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine1.Interaction = Nothing
    Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2, 0.95, 0.01, 0.4)
    Me.VerticalLine2.Color = System.Drawing.Color.Black
    Me.VerticalLine2.Guid = "c0d69983bfcc4ec9b6b09f4857bbbc00"
    Me.VerticalLine2.Name = "VerticalLine2"
    Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine2.Interaction = Nothing
    Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, 0.95, 0.01, 0.4)
    Me.VerticalLine3.Color = System.Drawing.Color.Black
    Me.VerticalLine3.Guid = "41679477599b4903b65bb60d68a12147"
    Me.VerticalLine3.Name = "VerticalLine3"
    Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine3.Interaction = Nothing
    Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.95, 0.01, 0.4)
    Me.VerticalLine4.Color = System.Drawing.Color.Black
    Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
    Me.VerticalLine4.Name = "VerticalLine4"
    Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine4.Interaction = Nothing
    Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.3, 0.95, 0.01, 0.4)
    Me.VerticalLine5.Color = System.Drawing.Color.Black
    Me.VerticalLine5.Guid = "5f6284078b3445adacfc455d4862e115"
    Me.VerticalLine5.Name = "VerticalLine5"
    Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine5.Interaction = Nothing
    Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.95, 0.95, 0.01, 0.4)
    Me.VerticalLine6.Color = System.Drawing.Color.Black
    Me.VerticalLine6.Guid = "00b31b1ceaeb41c0ac89aaae0f071e26"
    Me.VerticalLine6.Name = "VerticalLine6"
    Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine6.Interaction = Nothing
    Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.6, 0.95, 0.01, 0.4)
    Me.VerticalLine7.Color = System.Drawing.Color.Black
    Me.VerticalLine7.Guid = "9a92b1d7e3524920b13d045a89d81554"
    Me.VerticalLine7.Name = "VerticalLine7"
    Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine7.Interaction = Nothing
    Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10, 0.95, 0.01, 0.4)
    Me.VerticalLine8.Color = System.Drawing.Color.Black
    Me.VerticalLine8.Guid = "708bf752afae4a90bf4b88bceeb4bd38"
    Me.VerticalLine8.Name = "VerticalLine8"
    Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine8.Interaction = Nothing
    Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.25, 0.95, 0.01, 0.4)
    Me.VerticalLine9.Color = System.Drawing.Color.Black
    Me.VerticalLine9.Guid = "f4fc1ed63a234bb7b894280e9ba7bb68"
    Me.VerticalLine9.Name = "VerticalLine9"
    Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLine9.Interaction = Nothing
    Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
    Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5, 0.95, 0.01, 0.4)
    Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
    Me.VerticalLinePrimitive1.Guid = "cf031cf4cef34b36897e76322891e6b0"
    Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
    Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.VerticalLinePrimitive1.Interaction = Nothing
    Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
    Me.Page1.ExcelSheetValue = Nothing
    Me.Page1.Interaction = Nothing
    Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.01, 0.39, 0.09, 0.39)
    Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
    Me.Page1_Watermark.ShowBehind = True
    Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Page1_Watermark.Image = Nothing
    Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(255, 255, 192, 192))
    Me.Lista_stoc_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
    Me.PrinterSettings = Me.Lista_stoc_PrinterSettings
    Me.Page1.Report = Me
    Me.Page1.Watermark = Me.Page1_Watermark
    Me.ReportTitle1.Page = Me.Page1
    Me.ReportTitle1.Parent = Me.Page1
    Me.Text7.Page = Me.Page1
    Me.Text7.Parent = Me.ReportTitle1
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
    Me.Text32.Page = Me.Page1
    Me.Text32.Parent = Me.PageHeader1
    Me.Text33.Page = Me.Page1
    Me.Text33.Parent = Me.PageHeader1
    Me.Text34.Page = Me.Page1
    Me.Text34.Parent = Me.PageHeader1
    Me.Text37.Page = Me.Page1
    Me.Text37.Parent = Me.PageHeader1
    Me.Text38.Page = Me.Page1
    Me.Text38.Parent = Me.PageHeader1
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
    Me.Text6.Page = Me.Page1
    Me.Text6.Parent = Me.Page1
    Me.GroupHeader2.Page = Me.Page1
    Me.GroupHeader2.Parent = Me.Page1
    Me.Text14.Page = Me.Page1
    Me.Text14.Parent = Me.GroupHeader2
    Me.Text15.Page = Me.Page1
    Me.Text15.Parent = Me.GroupHeader2
    Me.Text58.Page = Me.Page1
    Me.Text58.Parent = Me.GroupHeader2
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
    Me.Text40.Page = Me.Page1
    Me.Text40.Parent = Me.Data1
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
    Me.Text43.Page = Me.Page1
    Me.Text43.Parent = Me.GroupFooter1
    Me.GroupFooter2.Page = Me.Page1
    Me.GroupFooter2.Parent = Me.Page1
    Me.Text16.Page = Me.Page1
    Me.Text16.Parent = Me.GroupFooter2
    Me.Text17.Page = Me.Page1
    Me.Text17.Parent = Me.GroupFooter2
    Me.Text50.Page = Me.Page1
    Me.Text50.Parent = Me.GroupFooter2
    Me.Text59.Page = Me.Page1
    Me.Text59.Parent = Me.GroupFooter2
    Me.Text49.Page = Me.Page1
    Me.Text49.Parent = Me.GroupFooter2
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
    Me.Text51.Page = Me.Page1
    Me.Text51.Parent = Me.ReportSummary1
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
    AddHandler GroupHeader1.BeginRender, AddressOf Me.GroupHeader1__BeginRender
    AddHandler GroupHeader1.EndRender, AddressOf Me.GroupHeader1__EndRender
    AddHandler GroupHeader2.BeginRender, AddressOf Me.GroupHeader2__BeginRender
    AddHandler GroupHeader2.EndRender, AddressOf Me.GroupHeader2__EndRender
    AddHandler Data1.BeginRender, AddressOf Me.Data1__BeginRender
    AddHandler Data1.EndRender, AddressOf Me.Data1__EndRender
    AddHandler Data1.Rendering, AddressOf Me.Data1__Rendering
    AddHandler Me.EndRender, AddressOf Me.Lista_stocWordsToEnd__EndRender
    Me.AggregateFunctions = New Object() {Me.Text48_Sum, Me.Text43_Sum, Me.Text50_Sum, Me.Text49_Sum, Me.Text52_Sum, Me.Text51_Sum}
    Me.ReportTitle1.Components.Clear()
    Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text47})
    Me.PageFooter1.Components.Clear()
    Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text45})
    Me.PageHeader1.Components.Clear()
    Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text4, Me.Text5, Me.Text18, Me.Text20, Me.Text21, Me.Text22, Me.Text23, Me.Text25, Me.Text26, Me.Text28, Me.Text29, Me.Text30, Me.Text32, Me.Text33, Me.Text34, Me.Text37, Me.Text38, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive10, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.EndPointPrimitive10, Me.StartPointPrimitive1, Me.StartPointPrimitive11, Me.EndPointPrimitive11})
    Me.GroupHeader2.Components.Clear()
    Me.GroupHeader2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text14, Me.Text15, Me.Text58})
    Me.GroupHeader1.Components.Clear()
    Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text10, Me.Text11})
    Me.Data1.Components.Clear()
    Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text9, Me.Text19, Me.Text24, Me.Text27, Me.Text31, Me.Text39, Me.Text40, Me.Text42})
    Me.GroupFooter1.Components.Clear()
    Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text13, Me.Text48, Me.Text43})
    Me.GroupFooter2.Components.Clear()
    Me.GroupFooter2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text17, Me.Text50, Me.Text59, Me.Text49})
    Me.ReportSummary1.Components.Clear()
    Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text56, Me.Text52, Me.Text54, Me.Text55, Me.Text57, Me.Text51, Me.HorizontalLine1, Me.HorizontalLine2, Me.HorizontalLine3})
    Me.Page1.Components.Clear()
    Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Text6, Me.GroupHeader2, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.GroupFooter2, Me.ReportSummary1, Me.Rectangle1, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine3, Me.VerticalLine4, Me.VerticalLine5, Me.VerticalLine6, Me.VerticalLine7, Me.VerticalLine8, Me.VerticalLine9, Me.VerticalLinePrimitive1})
    Me.Pages.Clear()
    Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
    Me.stoc.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_GEST", "DEN_GEST", "DEN_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("INTRARE", "INTRARE", "INTRARE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("IESIRE", "IESIRE", "IESIRE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(Integer))})
    Me.DataSources.Add(Me.stoc)
  End Sub

End Class
