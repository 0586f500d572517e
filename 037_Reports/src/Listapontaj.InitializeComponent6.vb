Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent6()
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.01, 0, 0)
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "edd8ef3a5c284ca9a9989a7c01bf4721"
        Me.StartPointPrimitive24.Guid = Nothing
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 0.91, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "edd8ef3a5c284ca9a9989a7c01bf4721"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.44, 0.01, 0, 0)
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "77bd421395bd4d709e458107933bf95d"
        Me.StartPointPrimitive25.Guid = Nothing
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.44, 0.91, 0, 0)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "77bd421395bd4d709e458107933bf95d"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.01, 0, 0)
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "63ab3ad81f0c4a899fb2d357a0c28e39"
        Me.StartPointPrimitive26.Guid = Nothing
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 0.9, 0, 0)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "63ab3ad81f0c4a899fb2d357a0c28e39"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.26, 0.01, 0, 0)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "5139d81ed5e2440da0ad08703d194575"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.26, 0.92, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "5139d81ed5e2440da0ad08703d194575"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.67, 0.01, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "5f83b8c54c9c4355a3a52da9a0419a11"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.67, 0.92, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "5f83b8c54c9c4355a3a52da9a0419a11"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 0.01, 0, 0)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "31ea5ab426074fa186225da469a1fd01"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 0.92, 0, 0)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "31ea5ab426074fa186225da469a1fd01"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.01, 0, 0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "204c91b28e7343d3b29010ce3ebc267c"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 0.92, 0, 0)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "204c91b28e7343d3b29010ce3ebc267c"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.79, 0.01, 0, 0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "86c38b2221ae47678080ba0b840d5f64"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.79, 0.92, 0, 0)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "86c38b2221ae47678080ba0b840d5f64"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive33
        '
        Me.StartPointPrimitive33 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.12, 0.01, 0, 0)
        Me.StartPointPrimitive33.Name = "StartPointPrimitive33"
        Me.StartPointPrimitive33.ReferenceToGuid = "bd84e202f4d648bea4bcf74372262290"
        Me.StartPointPrimitive33.Guid = Nothing
        Me.StartPointPrimitive33.Interaction = Nothing
        '
        'EndPointPrimitive33
        '
        Me.EndPointPrimitive33 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.12, 0.92, 0, 0)
        Me.EndPointPrimitive33.Name = "EndPointPrimitive33"
        Me.EndPointPrimitive33.ReferenceToGuid = "bd84e202f4d648bea4bcf74372262290"
        Me.EndPointPrimitive33.Guid = Nothing
        Me.EndPointPrimitive33.Interaction = Nothing
        '
        'StartPointPrimitive34
        '
        Me.StartPointPrimitive34 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.81, 0.01, 0, 0)
        Me.StartPointPrimitive34.Name = "StartPointPrimitive34"
        Me.StartPointPrimitive34.ReferenceToGuid = "404b84732c8645bab187d34d0c6ca98b"
        Me.StartPointPrimitive34.Guid = Nothing
        Me.StartPointPrimitive34.Interaction = Nothing
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.81, 0.4, 0, 0)
        Me.EndPointPrimitive34.Name = "EndPointPrimitive34"
        Me.EndPointPrimitive34.ReferenceToGuid = "404b84732c8645bab187d34d0c6ca98b"
        Me.EndPointPrimitive34.Guid = Nothing
        Me.EndPointPrimitive34.Interaction = Nothing
        '
        'StartPointPrimitive38
        '
        Me.StartPointPrimitive38 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.62, 0.01, 0, 0)
        Me.StartPointPrimitive38.Name = "StartPointPrimitive38"
        Me.StartPointPrimitive38.ReferenceToGuid = "008f2689950440b09d5a5f8e21e7e392"
        Me.StartPointPrimitive38.Guid = Nothing
        Me.StartPointPrimitive38.Interaction = Nothing
        '
        'EndPointPrimitive38
        '
        Me.EndPointPrimitive38 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.62, 0.41, 0, 0)
        Me.EndPointPrimitive38.Name = "EndPointPrimitive38"
        Me.EndPointPrimitive38.ReferenceToGuid = "008f2689950440b09d5a5f8e21e7e392"
        Me.EndPointPrimitive38.Guid = Nothing
        Me.EndPointPrimitive38.Interaction = Nothing
        '
        'StartPointPrimitive59
        '
        Me.StartPointPrimitive59 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.39, 0.01, 0, 0)
        Me.StartPointPrimitive59.Name = "StartPointPrimitive59"
        Me.StartPointPrimitive59.ReferenceToGuid = "0f123a2e6cbe4f10be9e580fd4765134"
        Me.StartPointPrimitive59.Guid = Nothing
        Me.StartPointPrimitive59.Interaction = Nothing
        '
        'EndPointPrimitive59
        '
        Me.EndPointPrimitive59 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.39, 0.4, 0, 0)
        Me.EndPointPrimitive59.Name = "EndPointPrimitive59"
        Me.EndPointPrimitive59.ReferenceToGuid = "0f123a2e6cbe4f10be9e580fd4765134"
        Me.EndPointPrimitive59.Guid = Nothing
        Me.EndPointPrimitive59.Interaction = Nothing
        '
        'StartPointPrimitive60
        '
        Me.StartPointPrimitive60 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.92, 0.01, 0, 0)
        Me.StartPointPrimitive60.Name = "StartPointPrimitive60"
        Me.StartPointPrimitive60.ReferenceToGuid = "f752b855ba31424b8a2dce6934a5f438"
        Me.StartPointPrimitive60.Guid = Nothing
        Me.StartPointPrimitive60.Interaction = Nothing
        '
        'EndPointPrimitive60
        '
        Me.EndPointPrimitive60 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.92, 0.41, 0, 0)
        Me.EndPointPrimitive60.Name = "EndPointPrimitive60"
        Me.EndPointPrimitive60.ReferenceToGuid = "f752b855ba31424b8a2dce6934a5f438"
        Me.EndPointPrimitive60.Guid = Nothing
        Me.EndPointPrimitive60.Interaction = Nothing
        '
        'StartPointPrimitive61
        '
        Me.StartPointPrimitive61 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.72, 0.02, 0, 0)
        Me.StartPointPrimitive61.Name = "StartPointPrimitive61"
        Me.StartPointPrimitive61.ReferenceToGuid = "0b1e06b0170749eaa5a098578688cf64"
        Me.StartPointPrimitive61.Guid = Nothing
        Me.StartPointPrimitive61.Interaction = Nothing
        '
        'EndPointPrimitive61
        '
        Me.EndPointPrimitive61 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.72, 0.41, 0, 0)
        Me.EndPointPrimitive61.Name = "EndPointPrimitive61"
        Me.EndPointPrimitive61.ReferenceToGuid = "0b1e06b0170749eaa5a098578688cf64"
        Me.EndPointPrimitive61.Guid = Nothing
        Me.EndPointPrimitive61.Interaction = Nothing
        '
        'StartPointPrimitive62
        '
        Me.StartPointPrimitive62 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.49, 0.01, 0, 0)
        Me.StartPointPrimitive62.Name = "StartPointPrimitive62"
        Me.StartPointPrimitive62.ReferenceToGuid = "3cb5a4c1a4314125935a12951349e82b"
        Me.StartPointPrimitive62.Guid = Nothing
        Me.StartPointPrimitive62.Interaction = Nothing
        '
        'EndPointPrimitive62
        '
        Me.EndPointPrimitive62 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.49, 0.4, 0, 0)
        Me.EndPointPrimitive62.Name = "EndPointPrimitive62"
        Me.EndPointPrimitive62.ReferenceToGuid = "3cb5a4c1a4314125935a12951349e82b"
        Me.EndPointPrimitive62.Guid = Nothing
        Me.EndPointPrimitive62.Interaction = Nothing
        '
        'StartPointPrimitive63
        '
        Me.StartPointPrimitive63 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.31, 0.01, 0, 0)
        Me.StartPointPrimitive63.Name = "StartPointPrimitive63"
        Me.StartPointPrimitive63.ReferenceToGuid = "fea98e7487f44d04a3f32f1bc683fbc6"
        Me.StartPointPrimitive63.Guid = Nothing
        Me.StartPointPrimitive63.Interaction = Nothing
        '
        'EndPointPrimitive63
        '
        Me.EndPointPrimitive63 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.31, 0.4, 0, 0)
        Me.EndPointPrimitive63.Name = "EndPointPrimitive63"
        Me.EndPointPrimitive63.ReferenceToGuid = "fea98e7487f44d04a3f32f1bc683fbc6"
        Me.EndPointPrimitive63.Guid = Nothing
        Me.EndPointPrimitive63.Interaction = Nothing
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.76, 0.85, 0.8, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Guid = "d6b82ad154dc4bb6a542665ba57d6b75"
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 0.92, 11.44, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Guid = "633899563f904194a0c1cad051e522e0"
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Data1
        '
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.17, 11.59, 0.3)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.59, 0.09, 0.75, 0.2)
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, AddressOf Me.Text54__GetValue
        Me.Text54.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text54.Guid = Nothing
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive8
        '
        Me.HorizontalLinePrimitive8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.15, 0.24, 2.78, 0.01)
        Me.HorizontalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive8.Name = "HorizontalLinePrimitive8"
        Me.HorizontalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive8.Guid = Nothing
        Me.HorizontalLinePrimitive8.Interaction = Nothing
        Me.HorizontalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'Rectangle1
        '
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12, 1.66, 11.45, 0.78)
        Me.Rectangle1.Color = System.Drawing.Color.Black
        Me.Rectangle1.Guid = "6550361ca6ea421a9fcd85417bd59bfa"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 1.67, 0.01, 0.77)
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
        Me.VerticalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 1.76, 0.01, 0.68)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "248b18534e174e8e9d0a3fed1a3b5c30"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive29
        '
        Me.VerticalLinePrimitive29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.54, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive29.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive29.Guid = "a1c6ff2978114cc59590ea7d04a1b925"
        Me.VerticalLinePrimitive29.Name = "VerticalLinePrimitive29"
        Me.VerticalLinePrimitive29.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive29.Interaction = Nothing
        Me.VerticalLinePrimitive29.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive30
        '
        Me.VerticalLinePrimitive30 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.79, 1.75, 0.01, 0.69)
        Me.VerticalLinePrimitive30.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive30.Guid = "56180ddeafe64b92aef5ba637f4b1a22"
        Me.VerticalLinePrimitive30.Name = "VerticalLinePrimitive30"
        Me.VerticalLinePrimitive30.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive30.Interaction = Nothing
        Me.VerticalLinePrimitive30.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive33
        '
        Me.VerticalLinePrimitive33 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.15, 1.66, 0.01, 0.41)
        Me.VerticalLinePrimitive33.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive33.Guid = "3fd1283839a345a0a0f5327ed12c16cf"
        Me.VerticalLinePrimitive33.Name = "VerticalLinePrimitive33"
        Me.VerticalLinePrimitive33.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive33.Interaction = Nothing
        Me.VerticalLinePrimitive33.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive34
        '
        Me.VerticalLinePrimitive34 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.32, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive34.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive34.Guid = "381bf7f14ce04ed78e29151953d692ea"
        Me.VerticalLinePrimitive34.Name = "VerticalLinePrimitive34"
        Me.VerticalLinePrimitive34.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive34.Interaction = Nothing
        Me.VerticalLinePrimitive34.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive31
        '
        Me.VerticalLinePrimitive31 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.47, 1.66, 0.01, 0.41)
        Me.VerticalLinePrimitive31.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive31.Guid = "38d309eca82e4b7ebb184d95f4c82367"
        Me.VerticalLinePrimitive31.Name = "VerticalLinePrimitive31"
        Me.VerticalLinePrimitive31.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive31.Interaction = Nothing
        Me.VerticalLinePrimitive31.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive35
        '
        Me.VerticalLinePrimitive35 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.79, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive35.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive35.Guid = "e48abdfd386f4348bbfea7e6e64ac755"
        Me.VerticalLinePrimitive35.Name = "VerticalLinePrimitive35"
        Me.VerticalLinePrimitive35.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive35.Interaction = Nothing
        Me.VerticalLinePrimitive35.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive36
        '
        Me.VerticalLinePrimitive36 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.97, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive36.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive36.Guid = "b0a0fe630ca04f3d939d18748d0a592f"
        Me.VerticalLinePrimitive36.Name = "VerticalLinePrimitive36"
        Me.VerticalLinePrimitive36.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive36.Interaction = Nothing
        Me.VerticalLinePrimitive36.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive37
        '
        Me.VerticalLinePrimitive37 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.6, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive37.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive37.Guid = "d588a510f2084a6d883642be97a2d32f"
        Me.VerticalLinePrimitive37.Name = "VerticalLinePrimitive37"
        Me.VerticalLinePrimitive37.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive37.Interaction = Nothing
        Me.VerticalLinePrimitive37.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive40
        '
        Me.VerticalLinePrimitive40 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.4, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive40.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive40.Guid = "ab72224be69140cc9db350d567fc98bc"
        Me.VerticalLinePrimitive40.Name = "VerticalLinePrimitive40"
        Me.VerticalLinePrimitive40.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive40.Interaction = Nothing
        Me.VerticalLinePrimitive40.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive41
        '
        Me.VerticalLinePrimitive41 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.81, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive41.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive41.Guid = "19bdd9a15ca14c99826cbf970b009ab9"
        Me.VerticalLinePrimitive41.Name = "VerticalLinePrimitive41"
        Me.VerticalLinePrimitive41.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive41.Interaction = Nothing
        Me.VerticalLinePrimitive41.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive42
        '
        Me.VerticalLinePrimitive42 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.22, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive42.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive42.Guid = "afadcc615a064f4ab07575dfc08023ac"
        Me.VerticalLinePrimitive42.Name = "VerticalLinePrimitive42"
        Me.VerticalLinePrimitive42.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive42.Interaction = Nothing
        Me.VerticalLinePrimitive42.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive43
        '
        Me.VerticalLinePrimitive43 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.01, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive43.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive43.Guid = "9ccd6f4b9739488fbf3306c79d884d57"
        Me.VerticalLinePrimitive43.Name = "VerticalLinePrimitive43"
        Me.VerticalLinePrimitive43.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive43.Interaction = Nothing
        Me.VerticalLinePrimitive43.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive38
        '
        Me.VerticalLinePrimitive38 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.85, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive38.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive38.Guid = "a6fffa24f98148d1a867d7098061f18d"
        Me.VerticalLinePrimitive38.Name = "VerticalLinePrimitive38"
        Me.VerticalLinePrimitive38.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive38.Interaction = Nothing
        Me.VerticalLinePrimitive38.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive39
        '
        Me.VerticalLinePrimitive39 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.05, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive39.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive39.Guid = "4228537942d84169a3f78ef2b5f1b722"
        Me.VerticalLinePrimitive39.Name = "VerticalLinePrimitive39"
        Me.VerticalLinePrimitive39.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive39.Interaction = Nothing
        Me.VerticalLinePrimitive39.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive44
        '
        Me.VerticalLinePrimitive44 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.29, 1.67, 0.01, 0.4)
        Me.VerticalLinePrimitive44.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive44.Guid = "2998f4ae778646c49474f8a3b4eccd2f"
        Me.VerticalLinePrimitive44.Name = "VerticalLinePrimitive44"
        Me.VerticalLinePrimitive44.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive44.Interaction = Nothing
        Me.VerticalLinePrimitive44.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive45
        '
        Me.VerticalLinePrimitive45 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.64, 1.85, 0.01, 0.22)
        Me.VerticalLinePrimitive45.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive45.Guid = "9eca84b68e57422e888070494b31e133"
        Me.VerticalLinePrimitive45.Name = "VerticalLinePrimitive45"
        Me.VerticalLinePrimitive45.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive45.Interaction = Nothing
        Me.VerticalLinePrimitive45.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive46
        '
        Me.VerticalLinePrimitive46 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.56, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive46.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive46.Guid = "4c8e7d4bb3554f96b2c973aa4133407c"
        Me.VerticalLinePrimitive46.Name = "VerticalLinePrimitive46"
        Me.VerticalLinePrimitive46.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive46.Interaction = Nothing
        Me.VerticalLinePrimitive46.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive47
        '
        Me.VerticalLinePrimitive47 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.29, 3.96, 0.01, 0.39)
        Me.VerticalLinePrimitive47.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive47.Guid = "5104adf74b3540429e24b2a347300ace"
        Me.VerticalLinePrimitive47.Name = "VerticalLinePrimitive47"
        Me.VerticalLinePrimitive47.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive47.Interaction = Nothing
        Me.VerticalLinePrimitive47.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive48
        '
        Me.VerticalLinePrimitive48 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.1, 3.96, 0.01, 0.39)
        Me.VerticalLinePrimitive48.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive48.Guid = "cfe2fd139a34484ebbd0d18d8019990b"
        Me.VerticalLinePrimitive48.Name = "VerticalLinePrimitive48"
        Me.VerticalLinePrimitive48.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive48.Interaction = Nothing
        Me.VerticalLinePrimitive48.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive49
        '
        Me.VerticalLinePrimitive49 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.92, 3.96, 0.01, 0.39)
        Me.VerticalLinePrimitive49.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive49.Guid = "596cb94f5ea44aafb3d5f1d63c4c65d9"
        Me.VerticalLinePrimitive49.Name = "VerticalLinePrimitive49"
        Me.VerticalLinePrimitive49.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive49.Interaction = Nothing
        Me.VerticalLinePrimitive49.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive50
        '
        Me.VerticalLinePrimitive50 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.64, 3.96, 0.01, 0.39)
        Me.VerticalLinePrimitive50.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive50.Guid = "2b7da9a489e041879eba144043a49b21"
        Me.VerticalLinePrimitive50.Name = "VerticalLinePrimitive50"
        Me.VerticalLinePrimitive50.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive50.Interaction = Nothing
        Me.VerticalLinePrimitive50.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive51
        '
        Me.VerticalLinePrimitive51 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.42, 3.96, 0.01, 0.39)
        Me.VerticalLinePrimitive51.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive51.Guid = "23daef29856a4e40a8321bee62fc5b48"
        Me.VerticalLinePrimitive51.Name = "VerticalLinePrimitive51"
        Me.VerticalLinePrimitive51.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive51.Interaction = Nothing
        Me.VerticalLinePrimitive51.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive63
        '
        Me.VerticalLinePrimitive63 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.01, 3.96, 0.01, 0.4)
        Me.VerticalLinePrimitive63.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive63.Guid = "20b06c1f98074fe8a4b376e2fd656ea5"
        Me.VerticalLinePrimitive63.Name = "VerticalLinePrimitive63"
        Me.VerticalLinePrimitive63.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive63.Interaction = Nothing
        Me.VerticalLinePrimitive63.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive86
        '
        Me.VerticalLinePrimitive86 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.11, 3.96, 0.01, 0.39)
        Me.VerticalLinePrimitive86.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive86.Guid = "05ccd302154a4a7b8e215836b80cddd2"
        Me.VerticalLinePrimitive86.Name = "VerticalLinePrimitive86"
        Me.VerticalLinePrimitive86.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive86.Interaction = Nothing
        Me.VerticalLinePrimitive86.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive94
        '
        Me.VerticalLinePrimitive94 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive94.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.11, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive94.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive94.Guid = "32c76991cedd47aeac222bec59c1ae8a"
        Me.VerticalLinePrimitive94.Name = "VerticalLinePrimitive94"
        Me.VerticalLinePrimitive94.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive94.Interaction = Nothing
        Me.VerticalLinePrimitive94.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive52
        '
        Me.VerticalLinePrimitive52 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.22, 3.96, 0.01, 0.4)
        Me.VerticalLinePrimitive52.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive52.Guid = "9bcaaafa9a0c4f1ea58ff7ce9cc06ba2"
        Me.VerticalLinePrimitive52.Name = "VerticalLinePrimitive52"
        Me.VerticalLinePrimitive52.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive52.Interaction = Nothing
        Me.VerticalLinePrimitive52.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive95
        '
        Me.VerticalLinePrimitive95 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive95.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.75, 3.96, 0.01, 0.9)
        Me.VerticalLinePrimitive95.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive95.Guid = "84f7d8eb93a741fcaf40f4122c3afab1"
        Me.VerticalLinePrimitive95.Name = "VerticalLinePrimitive95"
        Me.VerticalLinePrimitive95.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive95.Interaction = Nothing
        Me.VerticalLinePrimitive95.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive53
        '
        Me.VerticalLinePrimitive53 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.16, 3.96, 0.01, 0.9)
        Me.VerticalLinePrimitive53.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive53.Guid = "df734c07e0db4186b74f40a4e0ad5806"
        Me.VerticalLinePrimitive53.Name = "VerticalLinePrimitive53"
        Me.VerticalLinePrimitive53.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive53.Interaction = Nothing
        Me.VerticalLinePrimitive53.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive54
        '
        Me.VerticalLinePrimitive54 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.57, 3.96, 0.01, 0.9)
        Me.VerticalLinePrimitive54.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive54.Guid = "75564b8dd20d4335978cb269e1d55eea"
        Me.VerticalLinePrimitive54.Name = "VerticalLinePrimitive54"
        Me.VerticalLinePrimitive54.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive54.Interaction = Nothing
        Me.VerticalLinePrimitive54.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.57, 1.76, 0.01, 0.68)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "9a462a6195104c8f956d5540b697f7f4"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.98, 1.76, 0.01, 0.68)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "0d29d58b501d4b66b52ff4570989495d"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 1.75, 0.01, 0.69)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "6a309d293efd42da85ce1a0ccfe210f9"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 1.75, 0.01, 0.68)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "fff3e9ee05b54bfe954b3d55c0643e26"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.21, 1.75, 0.01, 0.68)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "a804c01da68b42ca8d02e0a08a312937"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1.76, 0.01, 0.68)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "1dd2e4668ed24178a1f26b9071949682"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 1.75, 0.01, 0.68)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "7581a33c16c54807ba623ae28a1740a2"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.44, 1.76, 0.01, 0.68)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "609cea248e804397b33fed979ffcc9e0"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 1.76, 0.01, 0.69)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "853b4e9adad649c1bdb4a2c027bcf13c"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.26, 1.76, 0.01, 0.68)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "a86fb9774ddb4de9bb2c4900f7984010"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.67, 1.75, 0.01, 0.68)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "742de2887b42427296f18e7d66cd3aca"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 1.75, 0.01, 0.68)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "0beda504d46d4434a1477ca2697bab00"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.47, 1.76, 0.01, 0.68)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "44a9086a6dd849bb8e2609a80b405a0d"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.98, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "17f476da3a97478f9c4056b04116b348"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.39, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "ed50997dd9734aee951a530a45086291"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, 3.96, 0.01, 0.9)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive16.Guid = "206d589baf694dcaac37f6e2f0037432"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.21, 3.96, 0.01, 0.9)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "8b5a9eb2812742cf8704488045754410"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "9df8303325914542a7077724687082a3"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.03, 3.96, 0.01, 0.9)
        Me.VerticalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive19.Guid = "edd8ef3a5c284ca9a9989a7c01bf4721"
        Me.VerticalLinePrimitive19.Name = "VerticalLinePrimitive19"
        Me.VerticalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive19.Interaction = Nothing
        Me.VerticalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive20
        '
        Me.VerticalLinePrimitive20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.44, 3.96, 0.01, 0.9)
        Me.VerticalLinePrimitive20.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive20.Guid = "77bd421395bd4d709e458107933bf95d"
        Me.VerticalLinePrimitive20.Name = "VerticalLinePrimitive20"
        Me.VerticalLinePrimitive20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive20.Interaction = Nothing
        Me.VerticalLinePrimitive20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive21
        '
        Me.VerticalLinePrimitive21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.85, 3.96, 0.01, 0.89)
        Me.VerticalLinePrimitive21.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive21.Guid = "63ab3ad81f0c4a899fb2d357a0c28e39"
        Me.VerticalLinePrimitive21.Name = "VerticalLinePrimitive21"
        Me.VerticalLinePrimitive21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive21.Interaction = Nothing
        Me.VerticalLinePrimitive21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive22
        '
        Me.VerticalLinePrimitive22 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.26, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive22.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive22.Guid = "5139d81ed5e2440da0ad08703d194575"
        Me.VerticalLinePrimitive22.Name = "VerticalLinePrimitive22"
        Me.VerticalLinePrimitive22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive22.Interaction = Nothing
        Me.VerticalLinePrimitive22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.67, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive23.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive23.Guid = "5f83b8c54c9c4355a3a52da9a0419a11"
        Me.VerticalLinePrimitive23.Name = "VerticalLinePrimitive23"
        Me.VerticalLinePrimitive23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive23.Interaction = Nothing
        Me.VerticalLinePrimitive23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive24.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive24.Guid = "31ea5ab426074fa186225da469a1fd01"
        Me.VerticalLinePrimitive24.Name = "VerticalLinePrimitive24"
        Me.VerticalLinePrimitive24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive24.Interaction = Nothing
        Me.VerticalLinePrimitive24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.43, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive25.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive25.Guid = "204c91b28e7343d3b29010ce3ebc267c"
        Me.VerticalLinePrimitive25.Name = "VerticalLinePrimitive25"
        Me.VerticalLinePrimitive25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive25.Interaction = Nothing
        Me.VerticalLinePrimitive25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.79, 3.96, 0.01, 0.91)
        Me.VerticalLinePrimitive26.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive26.Guid = "86c38b2221ae47678080ba0b840d5f64"
        Me.VerticalLinePrimitive26.Name = "VerticalLinePrimitive26"
        Me.VerticalLinePrimitive26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive26.Interaction = Nothing
        Me.VerticalLinePrimitive26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive27
        '
        Me.VerticalLinePrimitive27 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.1, 1.67, 0.01, 0.77)
        Me.VerticalLinePrimitive27.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive27.Guid = "b1c46ca0b93b47eba5d2f372c7e21be3"
        Me.VerticalLinePrimitive27.Name = "VerticalLinePrimitive27"
        Me.VerticalLinePrimitive27.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive27.Interaction = Nothing
        Me.VerticalLinePrimitive27.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive28
        '
        Me.VerticalLinePrimitive28 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        InitializeComponent7()

    End Sub

End Class
