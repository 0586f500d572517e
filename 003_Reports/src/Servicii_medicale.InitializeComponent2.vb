Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Servicii_medicale
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'Data3
        '
        Me.Data3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data3.BusinessObjectGuid = Nothing
        Me.Data3.Guid = Nothing
        Me.Data3.Interaction = Nothing
        '
        'GroupFooterBand3
        '
        Me.GroupFooterBand3 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooterBand3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.88, 8.07, 0.19)
        Me.GroupFooterBand3.Name = "GroupFooterBand3"
        Me.GroupFooterBand3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text7
        '
        Me.Text7 = New Stimulsoft.Report.Components.StiText
        Me.Text7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 0, 2.86, 0.18)
        Me.Text7.Guid = "d2728e19f1bd490eb397242ee85f904a"
        Me.Text7.Name = "Text7"
        AddHandler Me.Text7.GetValue, AddressOf Me.Text7__GetValue
        Me.Text7.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text7.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text7.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text7.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text7.Interaction = Nothing
        Me.Text7.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text7.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text7.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.25, 0, 0.47, 0.18)
        Me.Text9.Guid = "160dd5db99394347bde477716c640569"
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, AddressOf Me.Text9__GetValue
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text9.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, 0, 0.89, 0.18)
        Me.Text15.Guid = "31ce9276b9fd436a9abe0e120c4227f4"
        Me.Text15.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, AddressOf Me.Text15__GetValue
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text15.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.91, 0.01, 0.99, 0.18)
        Me.Text17.Guid = "51daee95f70d4a8984472b5067629ad0"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, AddressOf Me.Text17__GetValue
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text17.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, -0.07, 0, 0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "866bcc0b20e947978f4273bf5f1428eb"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.19, 0, 0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "866bcc0b20e947978f4273bf5f1428eb"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, -0.09, 0, 0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "a5f5c90efbcb41f4ad9b447a49598967"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 0.19, 0, 0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "a5f5c90efbcb41f4ad9b447a49598967"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.84, -0.11, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "80d405d92891449981cf3596a95fb95b"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.88, -0.08, 0, 0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "5aaab601a7684b7e80f51f2c0f9b401b"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.88, 0.18, 0, 0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "5aaab601a7684b7e80f51f2c0f9b401b"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.95, -0.09, 0, 0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "7907ae3c3379443e9f54d5a3a7d4565d"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.95, 0.18, 0, 0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "7907ae3c3379443e9f54d5a3a7d4565d"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.19, 5.55, 0.01)
        Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
        Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive4.Guid = Nothing
        Me.HorizontalLinePrimitive4.Interaction = Nothing
        Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.84, 0.17, 0, 0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "80d405d92891449981cf3596a95fb95b"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        Me.GroupFooterBand3.Guid = Nothing
        Me.GroupFooterBand3.Interaction = Nothing
        '
        'GroupFooterBand2
        '
        Me.GroupFooterBand2 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooterBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 6.37, 8.07, 0.27)
        Me.GroupFooterBand2.Name = "GroupFooterBand2"
        Me.GroupFooterBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text37
        '
        Me.Text37 = New Stimulsoft.Report.Components.StiText
        Me.Text37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4, 0.1, 2.83, 0.17)
        Me.Text37.Guid = "aa5dec1e296c44df8a48d0b672a86b2a"
        Me.Text37.Name = "Text37"
        AddHandler Me.Text37.GetValue, AddressOf Me.Text37__GetValue
        Me.Text37.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text37.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text37.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text37.Interaction = Nothing
        Me.Text37.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text37.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text37.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text38
        '
        Me.Text38 = New Stimulsoft.Report.Components.StiText
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.11, 0.1, 1.05, 0.17)
        Me.Text38.Guid = "7cd03179c97a4d26a1ef22b24a57e313"
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, AddressOf Me.Text38__GetValue
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text38.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.GroupFooterBand2.Guid = Nothing
        Me.GroupFooterBand2.Interaction = Nothing
        '
        'FooterBand2
        '
        Me.FooterBand2 = New Stimulsoft.Report.Components.StiFooterBand
        Me.FooterBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 6.94, 8.07, 0.26)
        Me.FooterBand2.Name = "FooterBand2"
        Me.FooterBand2.NewPageAfter = True
        Me.FooterBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.FooterBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.11, 0.06, 1.05, 0.18)
        Me.Text20.Guid = "f4ddf1cf419d411c91d13b04d5f89453"
        Me.Text20.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, AddressOf Me.Text20__GetValue
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text20.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 0.07, 1.14, 0.18)
        Me.Text18.Guid = "8785df6b96734e2287fe570a4c8071e9"
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, AddressOf Me.Text18__GetValue
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.FooterBand2.Guid = Nothing
        Me.FooterBand2.Interaction = Nothing
        '
        'RectanglePrimitive1
        '
        Me.RectanglePrimitive1 = New Stimulsoft.Report.Components.StiRectanglePrimitive
        Me.RectanglePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.18, 1.95, 7.67, 0.4)
        Me.RectanglePrimitive1.Color = System.Drawing.Color.Black
        Me.RectanglePrimitive1.Guid = "7a24ce0571bf402c85118f98845a3b69"
        Me.RectanglePrimitive1.Name = "RectanglePrimitive1"
        Me.RectanglePrimitive1.Interaction = Nothing
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.48, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "8f95c77d3b9741e7821759ba89206eac"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.3, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "eb4e2b102be248589151a83e8403ab12"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.13, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "fa4191490d9b4533b2bd6bfe85848013"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "31dc38aaa7cd458699106ca70e34b974"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.84, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "605195c3cb094e93baa23484362681d3"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 1.95, 0.01, 0.4)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "25bbae7af7884be09f5b7008bc9980b5"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 4.56, 0.01, 0.38)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "977031401e79405a86c09806da962138"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.11, 4.56, 0.01, 0.2)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "24cb5d183ffe4fb2a3c3f6ee1aeaaad1"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.95, 4.76, 0.01, 0.18)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "d4f51a0e376c4e52b948e2e34a965a99"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.88, 4.76, 0.01, 0.17)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "887da75955f64b06907085f0a043b52f"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.84, 4.76, 0.01, 0.18)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "a96acd3009e9493da245e3fba9ff9f94"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 4.76, 0.01, 0.18)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "3926fbc9063643578f80d8c29705d791"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.39, 5.81, 0.01, 0.26)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "866bcc0b20e947978f4273bf5f1428eb"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.21, 5.79, 0.01, 0.28)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "a5f5c90efbcb41f4ad9b447a49598967"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.84, 5.77, 0.01, 0.28)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "80d405d92891449981cf3596a95fb95b"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.88, 5.8, 0.01, 0.26)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive16.Guid = "5aaab601a7684b7e80f51f2c0f9b401b"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.95, 5.79, 0.01, 0.27)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "7907ae3c3379443e9f54d5a3a7d4565d"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.1, 0.1, 0, 0.1)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Servicii_medicale_PrinterSettings
        '
        Me.Servicii_medicale_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        Me.PrinterSettings = Me.Servicii_medicale_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.PageFooter1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.Page1
        Me.HeaderBand1.Page = Me.Page1
        Me.HeaderBand1.Parent = Me.Page1
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.GroupHeaderBand1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupHeaderBand1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.GroupHeaderBand1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.GroupHeaderBand1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupHeaderBand1
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.GroupHeaderBand1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupHeaderBand1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.GroupHeaderBand1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.GroupHeaderBand1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeaderBand1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.GroupHeaderBand1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.GroupHeaderBand1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupHeaderBand1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.GroupHeaderBand1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.GroupHeaderBand1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.GroupHeaderBand1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.GroupHeaderBand1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.GroupHeaderBand1
        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.GroupHeaderBand1
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupHeaderBand1
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.GroupHeaderBand1
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeaderBand1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeaderBand1
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.GroupHeaderBand1
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.GroupHeaderBand1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.GroupHeaderBand1
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.GroupHeaderBand1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.GroupHeaderBand1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.GroupHeaderBand4.Page = Me.Page1
        Me.GroupHeaderBand4.Parent = Me.Page1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.GroupHeaderBand4
        Me.Data2.MasterComponent = Me.Data1
        Me.Data2.Page = Me.Page1
        Me.Data2.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data2
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data2
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.Data2
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data2
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.Data2
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.Data2
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.Data2
        Me.FooterBand1.Page = Me.Page1
        Me.FooterBand1.Parent = Me.Page1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.FooterBand1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.FooterBand1
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.FooterBand1
        Me.GroupHeaderBand2.Page = Me.Page1
        Me.GroupHeaderBand2.Parent = Me.Page1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeaderBand2
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeaderBand2
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupHeaderBand2
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupHeaderBand2
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupHeaderBand2
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.GroupHeaderBand2
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.GroupHeaderBand2
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.GroupHeaderBand2
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.GroupHeaderBand2
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.GroupHeaderBand2
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.GroupHeaderBand2
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.GroupHeaderBand2
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.GroupHeaderBand2
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.GroupHeaderBand2
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.GroupHeaderBand2
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.GroupHeaderBand2
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.GroupHeaderBand2
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.GroupHeaderBand2
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.GroupHeaderBand2
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.GroupHeaderBand2
        Me.GroupHeaderBand3.Page = Me.Page1
        Me.GroupHeaderBand3.Parent = Me.Page1
        Me.Data3.MasterComponent = Me.Data1
        Me.Data3.Page = Me.Page1
        Me.Data3.Parent = Me.Page1
        Me.GroupFooterBand3.Page = Me.Page1
        Me.GroupFooterBand3.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupFooterBand3
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.GroupFooterBand3
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupFooterBand3
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupFooterBand3
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.GroupFooterBand3
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.GroupFooterBand3
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.GroupFooterBand3
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.GroupFooterBand3
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.GroupFooterBand3
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.GroupFooterBand3
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.GroupFooterBand3
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupFooterBand3
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupFooterBand3
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.GroupFooterBand3
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.GroupFooterBand3
        Me.GroupFooterBand2.Page = Me.Page1
        Me.GroupFooterBand2.Parent = Me.Page1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupFooterBand2
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.GroupFooterBand2
        Me.FooterBand2.Page = Me.Page1
        Me.FooterBand2.Parent = Me.Page1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.FooterBand2
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.FooterBand2
        Me.RectanglePrimitive1.Page = Me.Page1
        Me.RectanglePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        Me.VerticalLinePrimitive13.Page = Me.Page1
        Me.VerticalLinePrimitive13.Parent = Me.Page1
        Me.VerticalLinePrimitive14.Page = Me.Page1
        Me.VerticalLinePrimitive14.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        Me.VerticalLinePrimitive16.Page = Me.Page1
        Me.VerticalLinePrimitive16.Parent = Me.Page1
        Me.VerticalLinePrimitive17.Page = Me.Page1
        Me.VerticalLinePrimitive17.Parent = Me.Page1
        '
        'Events
        '
        AddHandler Me.Data2.BeginRender, AddressOf Me.Data2__BeginRender
        AddHandler Me.Data2.EndRender, AddressOf Me.Data2__EndRender
        AddHandler Me.GroupHeaderBand3.BeginRender, AddressOf Me.GroupHeaderBand3__BeginRender
        AddHandler Me.GroupHeaderBand3.EndRender, AddressOf Me.GroupHeaderBand3__EndRender
        AddHandler Me.GroupHeaderBand2.BeginRender, AddressOf Me.GroupHeaderBand2__BeginRender
        AddHandler Me.GroupHeaderBand2.EndRender, AddressOf Me.GroupHeaderBand2__EndRender
        AddHandler Me.Data3.BeginRender, AddressOf Me.Data3__BeginRender
        AddHandler Me.Data3.EndRender, AddressOf Me.Data3__EndRender
        AddHandler Me.Data2.Rendering, AddressOf Me.Data2__Rendering
        AddHandler Me.GroupHeaderBand3.Rendering, AddressOf Me.GroupHeaderBand3__Rendering
        AddHandler Me.GroupHeaderBand2.Rendering, AddressOf Me.GroupHeaderBand2__Rendering
        AddHandler Me.Data3.Rendering, AddressOf Me.Data3__Rendering
        AddHandler Me.EndRender, AddressOf Me.Servicii_medicaleWordsToEnd__EndRender
        '
        'Servicii_medicale
        '
        Me.AggregateFunctions = New Object() {CType(Me.Text31_Sum, Object), CType(Me.Text21_Sum, Object), CType(Me.Text9_Sum, Object), CType(Me.Text17_Sum, Object), CType(Me.Text38_Sum, Object), CType(Me.Text20_Sum, Object)}
        Me.PageFooter1.Components.Clear
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text44, Me.Text10})
        Me.GroupHeaderBand1.Components.Clear
        Me.GroupHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text12, Me.Text14, Me.Text26, Me.Text39, Me.Text40, Me.Text42, Me.Text43, Me.Text3, Me.Text4, Me.Text5, Me.Text28, Me.Text33, Me.Text23, Me.Text24, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.StartPointPrimitive15, Me.EndPointPrimitive15, Me.StartPointPrimitive16, Me.EndPointPrimitive16, Me.StartPointPrimitive17, Me.EndPointPrimitive17, Me.StartPointPrimitive18, Me.EndPointPrimitive18, Me.StartPointPrimitive19, Me.EndPointPrimitive19, Me.StartPointPrimitive20, Me.EndPointPrimitive20})
        Me.GroupHeaderBand4.Components.Clear
        Me.GroupHeaderBand4.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text32})
        Me.Data2.Components.Clear
        Me.Data2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text2, Me.Text8, Me.Text1, Me.Text19, Me.Text27, Me.Text29, Me.Text30})
        Me.FooterBand1.Components.Clear
        Me.FooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text31, Me.Text21, Me.HorizontalLinePrimitive5})
        Me.GroupHeaderBand2.Components.Clear
        Me.GroupHeaderBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text6, Me.Text11, Me.Text13, Me.Text16, Me.Text22, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.HorizontalLinePrimitive1, Me.HorizontalLinePrimitive2, Me.HorizontalLinePrimitive3, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9})
        Me.GroupFooterBand3.Components.Clear
        Me.GroupFooterBand3.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text9, Me.Text15, Me.Text17, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive6, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.HorizontalLinePrimitive4, Me.EndPointPrimitive6})
        Me.GroupFooterBand2.Components.Clear
        Me.GroupFooterBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text37, Me.Text38})
        Me.FooterBand2.Components.Clear
        Me.FooterBand2.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text20, Me.Text18})
        Me.Page1.Components.Clear
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageFooter1, Me.Text25, Me.HeaderBand1, Me.GroupHeaderBand1, Me.Data1, Me.GroupHeaderBand4, Me.Data2, Me.FooterBand1, Me.GroupHeaderBand2, Me.GroupHeaderBand3, Me.Data3, Me.GroupFooterBand3, Me.GroupFooterBand2, Me.FooterBand2, Me.RectanglePrimitive1, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive17})
        Me.Pages.Clear
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.Dictionary.Relations.Add(Me.ParentRelMed)
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("NUMEP", "NUMEP", "NUMEP", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANT", "CANT", "CANT", GetType(Integer)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET", "PRET", "PRET", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENSE", "DENSE", "DENSE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENPR", "DENPR", "DENPR", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IDPREST", "IDPREST", "IDPREST", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("IDMEDIC", "IDMEDIC", "IDMEDIC", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("IDSERV", "IDSERV", "IDSERV", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("VAL", "VAL", "VAL", GetType(Decimal))})
        Me.DataSources.Add(Me.wtbl)
        Me.tbm.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("ID", "ID", "ID", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMEM", "NUMEM", "NUMEM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ALES", "ALES", "ALES", GetType(Short))})
        Me.DataSources.Add(Me.tbm)
    End Sub
End Class
