Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'Text60
        '
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text60.Name = "Text60"
        AddHandler CType(Me.Text60, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text60__GetValue
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 8f)
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ")
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.48, -0.01, 2.7, 0.2)
        Me.Text12.Guid = "df9668f129334063aa0c4e93573f8057"
        Me.Text12.Name = "Text12"
        AddHandler CType(Me.Text12, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text12__GetValue
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.Font = New System.Drawing.Font("Arial", 6.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text62
        '
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.2, 0, 0.32, 0.2)
        Me.Text62.Guid = "b133060c35ed440a804a4297be8cbbd2"
        Me.Text62.Name = "Text62"
        AddHandler CType(Me.Text62, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text62__GetValue
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.Font = New System.Drawing.Font("Arial", 8f)
        Me.Text62.Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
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
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 3.2, 7.79, 1.61)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 0.71, 2, 0.2)
        Me.Text21.Guid = "c9e1d91572b843f6b54fc57af50dc02b"
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text21.Name = "Text21"
        AddHandler CType(Me.Text21, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text21__GetValue
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.61, 0.71, 2, 0.2)
        Me.Text22.Guid = "cd799180e6ed41c18b4fe2206f000184"
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text22.Name = "Text22"
        AddHandler CType(Me.Text22, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text22__GetValue
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text23
        '
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.61, 0.71, 2, 0.2)
        Me.Text23.Guid = "f8599bd91b034629a45db687d3db3958"
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text23.Name = "Text23"
        AddHandler CType(Me.Text23, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.04, 1.1, 0.2)
        Me.Text1.Guid = "c6c663ae107247189df5c7f911258018"
        Me.Text1.Name = "Text1"
        AddHandler CType(Me.Text1, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text1__GetValue
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.82, 0.03, 0.76, 0.2)
        Me.Text54.Guid = "1791c08664914d4287d688cb89fe87df"
        Me.Text54.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text54.Name = "Text54"
        AddHandler CType(Me.Text54, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text54__GetValue
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ")
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Me.Text55 = New Stimulsoft.Report.Components.StiText
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 0.03, 0.56, 0.2)
        Me.Text55.Guid = "4e49e66aa96e44d6be0916b200d927b7"
        Me.Text55.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text55.Name = "Text55"
        AddHandler CType(Me.Text55, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text55__GetValue
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ")
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 0.04, 0.72, 0.2)
        Me.Text53.Guid = "ca30e0a87ae74c64901acdcb10dc95f9"
        Me.Text53.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text53.Name = "Text53"
        AddHandler CType(Me.Text53, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text53__GetValue
        Me.Text53.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ")
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text56
        '
        Me.Text56 = New Stimulsoft.Report.Components.StiText
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.92, 0.04, 0.76, 0.2)
        Me.Text56.Name = "Text56"
        AddHandler CType(Me.Text56, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text56__GetValue
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text56.Guid = Nothing
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text59
        '
        Me.Text59 = New Stimulsoft.Report.Components.StiText
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.48, 0.04, 0.16, 0.2)
        Me.Text59.Guid = "1c504e08f8574dc5bc884585221d7823"
        Me.Text59.Name = "Text59"
        AddHandler CType(Me.Text59, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text59__GetValue
        Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text8
        '
        Me.Text8 = New Stimulsoft.Report.Components.StiText
        Me.Text8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 0.03, 0.68, 0.2)
        Me.Text8.Guid = "167709de2e4e419298f5cf1ae63a1635"
        Me.Text8.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text8.Name = "Text8"
        AddHandler CType(Me.Text8, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text8__GetValue
        Me.Text8.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text8.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, false, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text8.Font = New System.Drawing.Font("Arial", 8f, System.Drawing.FontStyle.Bold)
        Me.Text8.Interaction = Nothing
        Me.Text8.Margins = New Stimulsoft.Report.Components.StiMargins(0,0,0,0)
        Me.Text8.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text8.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, false, false, " ")
        Me.Text8.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(false, false, false, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine17
        '
        Me.HorizontalLine17 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 0.67, 6, 0.01)
        Me.HorizontalLine17.Color = System.Drawing.Color.Black
        Me.HorizontalLine17.Guid = "4adac414e4ea42c1941dfa5c8d7b8ab6"
        Me.HorizontalLine17.Name = "HorizontalLine17"
        Me.HorizontalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.HorizontalLine17.Interaction = Nothing
        Me.HorizontalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'HorizontalLine18
        '
        Me.HorizontalLine18 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 1.07, 6, 0.01)
        Me.HorizontalLine18.Color = System.Drawing.Color.Black
        Me.HorizontalLine18.Guid = "fb47b1b6013f47a88445dd8aeead35e0"
        Me.HorizontalLine18.Name = "HorizontalLine18"
        Me.HorizontalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.HorizontalLine18.Interaction = Nothing
        Me.HorizontalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.61, 0.67, 0, 0)
        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"
        Me.StartPointPrimitive32.ReferenceToGuid = "43d54481981c42f78abd48b018619b24"
        Me.StartPointPrimitive32.Guid = Nothing
        Me.StartPointPrimitive32.Interaction = Nothing
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.62, 1.07, 0, 0)
        Me.EndPointPrimitive32.Name = "EndPointPrimitive32"
        Me.EndPointPrimitive32.ReferenceToGuid = "43d54481981c42f78abd48b018619b24"
        Me.EndPointPrimitive32.Guid = Nothing
        Me.EndPointPrimitive32.Interaction = Nothing
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.61, 0.67, 0, 0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "83bd837047ba48d4bc9cdfd8d242dedc"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.62, 1.07, 0, 0)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "83bd837047ba48d4bc9cdfd8d242dedc"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.62, 0.67, 0, 0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "1f54793395104fb88c4c7b55de6c62d7"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.63, 1.07, 0, 0)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "1f54793395104fb88c4c7b55de6c62d7"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 0.87, 6, 0.01)
        Me.HorizontalLine6.Color = System.Drawing.Color.Black
        Me.HorizontalLine6.Name = "HorizontalLine6"
        Me.HorizontalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.HorizontalLine6.Guid = Nothing
        Me.HorizontalLine6.Interaction = Nothing
        Me.HorizontalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 0, 7.25, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Guid = "0121c6362662400da296580c12c8834c"
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 0.67, 0, 0)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "8860f947c1bc4093b9411872d7f6729a"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.62, 1.07, 0, 0)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "8860f947c1bc4093b9411872d7f6729a"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        '
        'VerticalLine29
        '
        Me.VerticalLine29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.61, 3.87, 0.01, 0.4)
        Me.VerticalLine29.Color = System.Drawing.Color.Black
        Me.VerticalLine29.Guid = "8860f947c1bc4093b9411872d7f6729a"
        Me.VerticalLine29.Name = "VerticalLine29"
        Me.VerticalLine29.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine29.Interaction = Nothing
        Me.VerticalLine29.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine30
        '
        Me.VerticalLine30 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.62, 3.87, 0.01, 0.4)
        Me.VerticalLine30.Color = System.Drawing.Color.Black
        Me.VerticalLine30.Guid = "1f54793395104fb88c4c7b55de6c62d7"
        Me.VerticalLine30.Name = "VerticalLine30"
        Me.VerticalLine30.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine30.Interaction = Nothing
        Me.VerticalLine30.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine31
        '
        Me.VerticalLine31 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.61, 3.87, 0.01, 0.4)
        Me.VerticalLine31.Color = System.Drawing.Color.Black
        Me.VerticalLine31.Guid = "83bd837047ba48d4bc9cdfd8d242dedc"
        Me.VerticalLine31.Name = "VerticalLine31"
        Me.VerticalLine31.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine31.Interaction = Nothing
        Me.VerticalLine31.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine32
        '
        Me.VerticalLine32 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.61, 3.87, 0.01, 0.4)
        Me.VerticalLine32.Color = System.Drawing.Color.Black
        Me.VerticalLine32.Guid = "43d54481981c42f78abd48b018619b24"
        Me.VerticalLine32.Name = "VerticalLine32"
        Me.VerticalLine32.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine32.Interaction = Nothing
        Me.VerticalLine32.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0, 0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0, 0)
        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0, 0)
        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0, 0)
        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0, 0)
        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0, 0)
        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0, 0)
        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0, 0)
        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0, 0)
        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.58, 0, 0)
        Me.StartPointPrimitive26.Guid = "94da2660030f472a88420e805022bc37"
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.1, 1.84, 0.01, 0.53)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 1.84, 0.01, 0.53)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine18
        '
        Me.VerticalLine18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16, 1.84, 0.01, 0.53)
        Me.VerticalLine18.Color = System.Drawing.Color.Black
        Me.VerticalLine18.Guid = "c34da79f7ee74f40955e3391ecd6190b"
        Me.VerticalLine18.Name = "VerticalLine18"
        Me.VerticalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine18.Interaction = Nothing
        Me.VerticalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine20
        '
        Me.VerticalLine20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.5, 1.84, 0.01, 0.53)
        Me.VerticalLine20.Color = System.Drawing.Color.Black
        Me.VerticalLine20.Guid = "0f8ca7e421cb40e3b32448c661176410"
        Me.VerticalLine20.Name = "VerticalLine20"
        Me.VerticalLine20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine20.Interaction = Nothing
        Me.VerticalLine20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.3, 1.84, 0.01, 0.53)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "0a9b14fa8cc34a99b732027a53553710"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine23
        '
        Me.VerticalLine23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.88, 1.84, 0.01, 0.53)
        Me.VerticalLine23.Color = System.Drawing.Color.Black
        Me.VerticalLine23.Guid = "32cd19e6a9784504bc34e03a820de194"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.07, 2.08, 0.01, 0.28)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "a0b6a96e7801426885d7e0060b7cb534"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.64, 2.08, 0.01, 0.28)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "f037d06e663f4981b714175b9a478eab"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.83, 2.09, 0.01, 0.28)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "97dba9a14195449c956f1c1618e1a9eb"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.36, 1.84, 0.01, 0.53)
        Me.VerticalLine6.Color = System.Drawing.Color.Black
        Me.VerticalLine6.Guid = "6abf40bd08684660800e0c38ac90e0cc"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10,Stimulsoft.Base.Drawing.StiCapStyle.None,10,true, System.Drawing.Color.Black)
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 0.96, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100f)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        '
        'PrinterSettings
        '
        Me.PrinterSettings = Me.Report_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'PageHeader1
        '
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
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
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageFooter1
        '
        'Text51
        '
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.Page1
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader1
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupHeader1
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupHeader1
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.GroupHeader1
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.GroupHeader1
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.GroupHeader1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.GroupHeader1
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeader1
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.GroupHeader1
        '
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.GroupHeader1
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupHeader1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeader1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeader1
        '
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.GroupHeader1
        '
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupHeader1
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.GroupHeader1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupHeader1
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.GroupHeader1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader1
        '
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupHeader1
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.GroupHeader1
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupHeader1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.GroupHeader1
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.GroupHeader1
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupHeader1
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupHeader1
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive37
        '
        Me.StartPointPrimitive37.Page = Me.Page1
        Me.StartPointPrimitive37.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive45
        '
        Me.StartPointPrimitive45.Page = Me.Page1
        Me.StartPointPrimitive45.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.GroupHeader1
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.GroupHeader1
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45.Page = Me.Page1
        Me.EndPointPrimitive45.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46.Page = Me.Page1
        Me.EndPointPrimitive46.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47.Page = Me.Page1
        Me.EndPointPrimitive47.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48.Page = Me.Page1
        Me.EndPointPrimitive48.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49.Page = Me.Page1
        Me.EndPointPrimitive49.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50.Page = Me.Page1
        Me.EndPointPrimitive50.Parent = Me.GroupHeader1
        '
        'HorizontalLine15
        '
        Me.HorizontalLine15.Page = Me.Page1
        Me.HorizontalLine15.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.GroupHeader1
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.GroupHeader1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'Panel2
        '
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.Data1
        '
        'Text61
        '
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Panel2
        '
        'Panel1
        '
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.Data1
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
        'Text45
        '
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Data1
        '
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.Data1
        '
        'Text48
        '
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.Data1
        '
        'Text60
        '
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.Data1
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        '
        'Text62
        '
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Data1
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        '
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.GroupFooter1
        '
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupFooter1
        '
        'Text23
        '
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupFooter1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.GroupFooter1
        '
        'Text54
        '
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.GroupFooter1
        '
        'Text55
        '
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.GroupFooter1
        '
        'Text53
        '
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.GroupFooter1
        '
        'Text56
        '
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.GroupFooter1
        '
        'Text59
        '
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.GroupFooter1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.GroupFooter1
        '
        'HorizontalLine17
        '
        Me.HorizontalLine17.Page = Me.Page1
        Me.HorizontalLine17.Parent = Me.GroupFooter1
        '
        'HorizontalLine18
        '
        Me.HorizontalLine18.Page = Me.Page1
        Me.HorizontalLine18.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32.Page = Me.Page1
        Me.EndPointPrimitive32.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31.Page = Me.Page1
        Me.StartPointPrimitive31.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31.Page = Me.Page1
        Me.EndPointPrimitive31.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.GroupFooter1
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6.Page = Me.Page1
        Me.HorizontalLine6.Parent = Me.GroupFooter1
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.GroupFooter1
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.GroupFooter1
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.GroupFooter1
        '
        'VerticalLine29
        '
        Me.VerticalLine29.Page = Me.Page1
        Me.VerticalLine29.Parent = Me.Page1
        '
        'VerticalLine30
        '
        Me.VerticalLine30.Page = Me.Page1
        Me.VerticalLine30.Parent = Me.Page1
        '
        'VerticalLine31
        '
        Me.VerticalLine31.Page = Me.Page1
        Me.VerticalLine31.Parent = Me.Page1
        '
        'VerticalLine32
        '
        Me.VerticalLine32.Page = Me.Page1
        Me.VerticalLine32.Parent = Me.Page1
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36.Page = Me.Page1
        Me.StartPointPrimitive36.Parent = Me.Page1
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.Page1
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Page1
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Page1
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Page1
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22.Page = Me.Page1
        Me.StartPointPrimitive22.Parent = Me.Page1
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Page1
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Page1
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Page1
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Page1
        '
        'VerticalLine16
        '
        Me.VerticalLine16.Page = Me.Page1
        Me.VerticalLine16.Parent = Me.Page1
        '
        'VerticalLine17
        '
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        '
        'VerticalLine18
        '
        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1
        '
        'VerticalLine20
        '
        Me.VerticalLine20.Page = Me.Page1
        Me.VerticalLine20.Parent = Me.Page1
        '
        'VerticalLine21
        '
        Me.VerticalLine21.Page = Me.Page1
        Me.VerticalLine21.Parent = Me.Page1
        '
        'VerticalLine23
        '
        Me.VerticalLine23.Page = Me.Page1
        Me.VerticalLine23.Parent = Me.Page1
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
        'VerticalLine4
        '
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        '
        'VerticalLine6
        '
        Me.VerticalLine6.Page = Me.Page1
        Me.VerticalLine6.Parent = Me.Page1
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1
        '
        'GroupHeader1
        '
        AddHandler Me.GroupHeader1.BeginRender, AddressOf Me.GroupHeader1__BeginRender
        AddHandler Me.GroupHeader1.EndRender, AddressOf Me.GroupHeader1__EndRender
        '
        'Data1
        '
        AddHandler Me.Data1.Rendering, AddressOf Me.DATA1__Rendering
        '
        'ReportWordsToEnd
        '
        AddHandler Me.EndRender, AddressOf Me.ReportWordsToEnd__EndRender
        Me.AggregateFunctions = New Object() {Me.Text54_Sum, Me.Text53_Sum, Me.Text8_Sum}
        Me.PageFooter1.Components.Clear
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text28})
        Me.GroupHeader1.Components.Clear
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text17, Me.Text20, Me.Text24, Me.Text26, Me.Text27, Me.Text2, Me.Text15, Me.Text25, Me.Text38, Me.Text40, Me.Text5, Me.Text6, Me.Text36, Me.Text37, Me.Text4, Me.Text7, Me.Text9, Me.Text10, Me.Text43, Me.Text44, Me.Text13, Me.Text3, Me.Text46, Me.Text14, Me.Text16, Me.HorizontalLine8, Me.StartPointPrimitive18, Me.EndPointPrimitive16, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive28, Me.EndPointPrimitive18, Me.StartPointPrimitive37, Me.EndPointPrimitive20, Me.StartPointPrimitive45, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.StartPointPrimitive2, Me.StartPointPrimitive4, Me.StartPointPrimitive6, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.HorizontalLine15, Me.EndPointPrimitive21, Me.EndPointPrimitive1, Me.EndPointPrimitive2, Me.EndPointPrimitive4, Me.EndPointPrimitive6})
        Me.Panel2.Components.Clear
        Me.Panel2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text61})
        Me.Data1.Components.Clear
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Panel2, Me.Panel1, Me.Text18, Me.Text19, Me.Text45, Me.Text47, Me.Text48, Me.Text60, Me.Text12, Me.Text62})
        Me.GroupFooter1.Components.Clear
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text21, Me.Text22, Me.Text23, Me.Text1, Me.Text54, Me.Text55, Me.Text53, Me.Text56, Me.Text59, Me.Text8, Me.HorizontalLine17, Me.HorizontalLine18, Me.StartPointPrimitive32, Me.EndPointPrimitive32, Me.StartPointPrimitive31, Me.EndPointPrimitive31, Me.StartPointPrimitive30, Me.EndPointPrimitive30, Me.HorizontalLine6, Me.HorizontalLine2, Me.StartPointPrimitive29, Me.EndPointPrimitive29})
        Me.Page1.Components.Clear
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageHeader1, Me.PageFooter1, Me.Text51, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.VerticalLine29, Me.VerticalLine30, Me.VerticalLine31, Me.VerticalLine32, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine20, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine4, Me.VerticalLine6, Me.EndPointPrimitive28})
        Me.Pages.Clear
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DFUR", "DFUR", "DFUR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DOC_NR", "DOC_NR", "DOC_NR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DOC_DATA", "DOC_DATA", "DOC_DATA", GetType(DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL_INV", "VAL_INV", "VAL_INV", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("GS_DEN", "GS_DEN", "GS_DEN", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_INV", "NR_INV", "NR_INV", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TVA_UNITAR_NIR", "TVA_UNITAR_NIR", "TVA_UNITAR_NIR", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_MF", "CONT_MF", "CONT_MF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DOC_INTR", "DOC_INTR", "DOC_INTR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NIR_NR", "NIR_NR", "NIR_NR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NIR_DATA", "NIR_DATA", "NIR_DATA", GetType(DateTime))})
        Me.DataSources.Add(Me.wtbl)
    End Sub

End Class
