Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base.Localization
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Styles
Imports Stimulsoft.Report.Tables
Imports Stimulsoft.Report.Engine
Imports Stimulsoft.Report.Chart
Imports Stimulsoft.Report.Painters

Partial Public Class Deviz
    Inherits Stimulsoft.Report.StiReport
    Public Sub InitializeComponent2()


        '
        'Text12
        '
        Text12.Interaction = Nothing
        Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText()
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.31, 0.05, 0.52, 0.2)
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text61__GetValue)
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text61.Guid = Nothing
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text38
        '
        Me.Text38 = New Stimulsoft.Report.Components.StiText()
        Me.Text38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 0.05, 1.04, 0.2)
        Me.Text38.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text38.Name = "Text38"
        AddHandler Me.Text38.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text38__GetValue)
        Me.Text38.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text38.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text38.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text38.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text38.Guid = Nothing
        Me.Text38.Interaction = Nothing
        Me.Text38.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text38.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text38.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text38.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text40
        '
        Me.Text40 = New Stimulsoft.Report.Components.StiText()
        Me.Text40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.14, 0.05, 1.38, 0.2)
        Me.Text40.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text40.Name = "Text40"
        AddHandler Me.Text40.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text40__GetValue)
        Me.Text40.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text40.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text40.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text40.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text40.Guid = Nothing
        Me.Text40.Interaction = Nothing
        Me.Text40.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text40.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text40.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text40.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.3, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"
        Me.EndPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.EndPointPrimitive36.Guid = Nothing
        Me.EndPointPrimitive36.Interaction = Nothing
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.9, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"
        Me.EndPointPrimitive37.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.EndPointPrimitive37.Guid = Nothing
        Me.EndPointPrimitive37.Interaction = Nothing
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"
        Me.EndPointPrimitive45.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.EndPointPrimitive45.Guid = Nothing
        Me.EndPointPrimitive45.Interaction = Nothing
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.3, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"
        Me.EndPointPrimitive46.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.EndPointPrimitive46.Guid = Nothing
        Me.EndPointPrimitive46.Interaction = Nothing
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"
        Me.EndPointPrimitive47.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.EndPointPrimitive47.Guid = Nothing
        Me.EndPointPrimitive47.Interaction = Nothing
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.0, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"
        Me.EndPointPrimitive48.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.EndPointPrimitive48.Guid = Nothing
        Me.EndPointPrimitive48.Interaction = Nothing
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive49.Name = "EndPointPrimitive49"
        Me.EndPointPrimitive49.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.EndPointPrimitive49.Guid = Nothing
        Me.EndPointPrimitive49.Interaction = Nothing
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.5, 0.1, 0.0, 0.0)
        Me.EndPointPrimitive50.Name = "EndPointPrimitive50"
        Me.EndPointPrimitive50.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.EndPointPrimitive50.Guid = Nothing
        Me.EndPointPrimitive50.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive9.Name = "EndPointPrimitive9"
        Me.EndPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.EndPointPrimitive9.Guid = Nothing
        Me.EndPointPrimitive9.Interaction = Nothing
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive10.Name = "EndPointPrimitive10"
        Me.EndPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.EndPointPrimitive10.Guid = Nothing
        Me.EndPointPrimitive10.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive6.Name = "EndPointPrimitive6"
        Me.EndPointPrimitive6.ReferenceToGuid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.EndPointPrimitive6.Guid = Nothing
        Me.EndPointPrimitive6.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.85, -0.01, 0.0, 0.0)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.05, -0.01, 0.0, 0.0)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, -0.01, 0.0, 0.0)
        Me.StartPointPrimitive9.Name = "StartPointPrimitive9"
        Me.StartPointPrimitive9.ReferenceToGuid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.StartPointPrimitive9.Guid = Nothing
        Me.StartPointPrimitive9.Interaction = Nothing
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, -0.01, 0.0, 0.0)
        Me.StartPointPrimitive10.Name = "StartPointPrimitive10"
        Me.StartPointPrimitive10.ReferenceToGuid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.StartPointPrimitive10.Guid = Nothing
        Me.StartPointPrimitive10.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, -0.01, 0.0, 0.0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "be9f3af80a40422897e55aa1a36553b7"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, -0.01, 0.0, 0.0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.26, 7.3, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Guid = "01019a69a90d494282ed2a1e7961b366"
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
        'GroupFooter1
        '
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 3.86, 7.79, 0.27)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.29, 0.0, 1.69, 0.2)
        Me.Text1.Guid = "c6c663ae107247189df5c7f911258018"
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.97, 0.05, 0.94, 0.2)
        Me.Text13.Guid = "acbd06fea1ef4575be3994d77b13370a"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.02, 0.05, 0.98, 0.2)
        Me.Text16.Guid = "d73b4a17b7314f0e9ae2a1bc3a2c5cf3"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text34
        '
        Me.Text34 = New Stimulsoft.Report.Components.StiText()
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.17, 0.05, 1.38, 0.2)
        Me.Text34.Guid = "0aa8bf1364504dfb8b7edd850f222931"
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text34__GetValue)
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 0.0, 7.3, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.Black
        Me.HorizontalLine2.Guid = "0121c6362662400da296580c12c8834c"
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        '
        'GroupHeaderBand3
        '
        Me.GroupHeaderBand3 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeaderBand3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 4.43, 7.79, 0.27)
        AddHandler Me.GroupHeaderBand3.BeforePrint, New System.EventHandler(AddressOf Me.GroupHeaderBand3_Conditions)
        Me.GroupHeaderBand3.Name = "GroupHeaderBand3"
        Me.GroupHeaderBand3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText()
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.03, 0.6, 0.2)
        Me.Text41.Guid = "b79b36f8a7e64132bfa538298787eb2d"
        Me.Text41.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text41__GetValue)
        Me.Text41.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText()
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.05, 3.2, 0.2)
        Me.Text42.Guid = "ed867bdf33be490488b85752ff1e55f3"
        Me.Text42.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text42__GetValue)
        Me.Text42.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText()
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.03, 1.0, 0.2)
        Me.Text80.Guid = "7c9037db81644ad4b6b441b4f3e41075"
        Me.Text80.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text80__GetValue)
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text81
        '
        Me.Text81 = New Stimulsoft.Report.Components.StiText()
        Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.1, 0.03, 0.8, 0.2)
        Me.Text81.Guid = "a053fa5ad9c240a793b666d9d5120409"
        Me.Text81.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text81.Name = "Text81"
        AddHandler Me.Text81.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text81__GetValue)
        Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text81.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text81.Interaction = Nothing
        Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text82
        '
        Me.Text82 = New Stimulsoft.Report.Components.StiText()
        Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.14, 0.04, 1.4, 0.2)
        Me.Text82.Guid = "d7e54a05f7664757972ff609b2d1e543"
        Me.Text82.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text82.Name = "Text82"
        AddHandler Me.Text82.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text82__GetValue)
        Me.Text82.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text82.Interaction = Nothing
        Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.03, 7.3, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Guid = "d168f40e51a94a7d82536d158b866d3e"
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLinePrimitive6
        '
        Me.HorizontalLinePrimitive6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.26, 7.3, 0.01)
        Me.HorizontalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive6.Guid = "d006030aa7594f139f4270ac975e2378"
        Me.HorizontalLinePrimitive6.Name = "HorizontalLinePrimitive6"
        Me.HorizontalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive6.Interaction = Nothing
        Me.HorizontalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.03, 0.0, 0.0)
        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"
        Me.StartPointPrimitive32.ReferenceToGuid = "0daab173c7e84004903dcdb4d15c5001"
        Me.StartPointPrimitive32.Guid = Nothing
        Me.StartPointPrimitive32.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "0daab173c7e84004903dcdb4d15c5001"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'StartPointPrimitive33
        '
        Me.StartPointPrimitive33 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.03, 0.0, 0.0)
        Me.StartPointPrimitive33.Name = "StartPointPrimitive33"
        Me.StartPointPrimitive33.ReferenceToGuid = "830c812d59b646629cd22e35527c4a98"
        Me.StartPointPrimitive33.Guid = Nothing
        Me.StartPointPrimitive33.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "830c812d59b646629cd22e35527c4a98"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'StartPointPrimitive34
        '
        Me.StartPointPrimitive34 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.03, 0.0, 0.0)
        Me.StartPointPrimitive34.Name = "StartPointPrimitive34"
        Me.StartPointPrimitive34.ReferenceToGuid = "e9a4bd54f11149fe8bf101e011b3dbe2"
        Me.StartPointPrimitive34.Guid = Nothing
        Me.StartPointPrimitive34.Interaction = Nothing
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "e9a4bd54f11149fe8bf101e011b3dbe2"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing
        '
        'StartPointPrimitive35
        '
        Me.StartPointPrimitive35 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.03, 0.0, 0.0)
        Me.StartPointPrimitive35.Name = "StartPointPrimitive35"
        Me.StartPointPrimitive35.ReferenceToGuid = "344a79d2b02f49dc85f77cdddd695160"
        Me.StartPointPrimitive35.Guid = Nothing
        Me.StartPointPrimitive35.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.25, 0.0, 0.0)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "344a79d2b02f49dc85f77cdddd695160"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive37
        '
        Me.StartPointPrimitive37 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.04, 0.0, 0.0)
        Me.StartPointPrimitive37.Name = "StartPointPrimitive37"
        Me.StartPointPrimitive37.ReferenceToGuid = "2ec253284d6d4d3a869df3b1e1b3b86b"
        Me.StartPointPrimitive37.Guid = Nothing
        Me.StartPointPrimitive37.Interaction = Nothing
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive32.Name = "EndPointPrimitive32"
        Me.EndPointPrimitive32.ReferenceToGuid = "2ec253284d6d4d3a869df3b1e1b3b86b"
        Me.EndPointPrimitive32.Guid = Nothing
        Me.EndPointPrimitive32.Interaction = Nothing
        '
        'StartPointPrimitive38
        '
        Me.StartPointPrimitive38 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.04, 0.0, 0.0)
        Me.StartPointPrimitive38.Name = "StartPointPrimitive38"
        Me.StartPointPrimitive38.ReferenceToGuid = "d8dec547eeb24a2ebd5e00596187edb5"
        Me.StartPointPrimitive38.Guid = Nothing
        Me.StartPointPrimitive38.Interaction = Nothing
        '
        'EndPointPrimitive33
        '
        Me.EndPointPrimitive33 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive33.Name = "EndPointPrimitive33"
        Me.EndPointPrimitive33.ReferenceToGuid = "d8dec547eeb24a2ebd5e00596187edb5"
        Me.EndPointPrimitive33.Guid = Nothing
        Me.EndPointPrimitive33.Interaction = Nothing
        '
        'GroupHeaderBand3
        '
        Me.GroupHeaderBand3.Guid = Nothing
        Me.GroupHeaderBand3.Interaction = Nothing
        '
        'DataBand2
        '
        Me.DataBand2 = New Stimulsoft.Report.Components.StiDataBand()
        Me.DataBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 5.0, 7.79, 0.28)
        AddHandler Me.DataBand2.BeforePrint, New System.EventHandler(AddressOf Me.DataBand2_Conditions)
        Me.DataBand2.DataSourceName = "wMatC"
        Me.DataBand2.Name = "DataBand2"
        Me.DataBand2.Sort = New String(-1) {}
        Me.DataBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.DataBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.DataBand2.BusinessObjectGuid = Nothing
        '
        'Text83
        '
        Me.Text83 = New Stimulsoft.Report.Components.StiText()
        Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.03, 0.06, 0.84, 0.2)
        Me.Text83.Guid = "60c181a3f46d453faf34610c064bfb6c"
        Me.Text83.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text83.Name = "Text83"
        AddHandler Me.Text83.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text83__GetValue)
        Me.Text83.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text83.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text83.Interaction = Nothing
        Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text83.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text84
        '
        Me.Text84 = New Stimulsoft.Report.Components.StiText()
        Me.Text84.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.86, 0.06, 3.08, 0.2)
        Me.Text84.Guid = "5d9a94dc73af4d9c8918d4659fc1ca29"
        Me.Text84.Name = "Text84"
        AddHandler Me.Text84.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text84__GetValue)
        Me.Text84.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text84.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text84.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text84.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text84.Interaction = Nothing
        Me.Text84.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text84.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text84.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text86
        '
        Me.Text86 = New Stimulsoft.Report.Components.StiText()
        Me.Text86.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.12, 0.04, 0.84, 0.2)
        Me.Text86.Guid = "68446828b01e4551a4eee5dada3329c6"
        Me.Text86.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text86.Name = "Text86"
        AddHandler Me.Text86.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text86__GetValue)
        Me.Text86.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text86.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text86.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text86.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text86.Interaction = Nothing
        Me.Text86.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text86.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text86.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text86.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text87
        '
        Me.Text87 = New Stimulsoft.Report.Components.StiText()
        Me.Text87.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.29, 0.05, 0.84, 0.2)
        Me.Text87.Guid = "fdc640f451474c9c8057b84c2d0e6fc6"
        Me.Text87.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text87.Name = "Text87"
        AddHandler Me.Text87.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text87__GetValue)
        Me.Text87.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text87.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text87.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text87.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text87.Interaction = Nothing
        Me.Text87.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text87.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text87.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text87.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.27, 7.3, 0.01)
        Me.HorizontalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive7.Guid = "2933a2b2bcd7442a8036c2ab7ebe1f92"
        Me.HorizontalLinePrimitive7.Name = "HorizontalLinePrimitive7"
        Me.HorizontalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive7.Interaction = Nothing
        Me.HorizontalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive39
        '
        Me.StartPointPrimitive39 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive39.Name = "StartPointPrimitive39"
        Me.StartPointPrimitive39.ReferenceToGuid = "9d4f623bca904310a9fab60777ba6d9a"
        Me.StartPointPrimitive39.Guid = Nothing
        Me.StartPointPrimitive39.Interaction = Nothing
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.27, 0.0, 0.0)
        Me.EndPointPrimitive34.Name = "EndPointPrimitive34"
        Me.EndPointPrimitive34.ReferenceToGuid = "9d4f623bca904310a9fab60777ba6d9a"
        Me.EndPointPrimitive34.Guid = Nothing
        Me.EndPointPrimitive34.Interaction = Nothing
        '
        'StartPointPrimitive40
        '
        Me.StartPointPrimitive40 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive40.Name = "StartPointPrimitive40"
        Me.StartPointPrimitive40.ReferenceToGuid = "a5ced56d1bf24c19b9b9cbb61b1c68d2"
        Me.StartPointPrimitive40.Guid = Nothing
        Me.StartPointPrimitive40.Interaction = Nothing
        '
        'EndPointPrimitive35
        '
        Me.EndPointPrimitive35 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.27, 0.0, 0.0)
        Me.EndPointPrimitive35.Name = "EndPointPrimitive35"
        Me.EndPointPrimitive35.ReferenceToGuid = "a5ced56d1bf24c19b9b9cbb61b1c68d2"
        Me.EndPointPrimitive35.Guid = Nothing
        Me.EndPointPrimitive35.Interaction = Nothing
        '
        'StartPointPrimitive41
        '
        Me.StartPointPrimitive41 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive41.Name = "StartPointPrimitive41"
        Me.StartPointPrimitive41.ReferenceToGuid = "e21246193fa14d07a32187b7b31d0d16"
        Me.StartPointPrimitive41.Guid = Nothing
        Me.StartPointPrimitive41.Interaction = Nothing
        '
        'EndPointPrimitive38
        '
        Me.EndPointPrimitive38 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.27, 0.0, 0.0)
        Me.EndPointPrimitive38.Name = "EndPointPrimitive38"
        Me.EndPointPrimitive38.ReferenceToGuid = "e21246193fa14d07a32187b7b31d0d16"
        Me.EndPointPrimitive38.Guid = Nothing
        Me.EndPointPrimitive38.Interaction = Nothing
        '
        'StartPointPrimitive42
        '
        Me.StartPointPrimitive42 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive42.Name = "StartPointPrimitive42"
        Me.StartPointPrimitive42.ReferenceToGuid = "9b72f09061f649f4b4ad31a597eb3290"
        Me.StartPointPrimitive42.Guid = Nothing
        Me.StartPointPrimitive42.Interaction = Nothing
        '
        'EndPointPrimitive39
        '
        Me.EndPointPrimitive39 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.27, 0.0, 0.0)
        Me.EndPointPrimitive39.Name = "EndPointPrimitive39"
        Me.EndPointPrimitive39.ReferenceToGuid = "9b72f09061f649f4b4ad31a597eb3290"
        Me.EndPointPrimitive39.Guid = Nothing
        Me.EndPointPrimitive39.Interaction = Nothing
        '
        'StartPointPrimitive43
        '
        Me.StartPointPrimitive43 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive43.Name = "StartPointPrimitive43"
        Me.StartPointPrimitive43.ReferenceToGuid = "1a94f0b80418494b81880afdabe49e55"
        Me.StartPointPrimitive43.Guid = Nothing
        Me.StartPointPrimitive43.Interaction = Nothing
        '
        'EndPointPrimitive40
        '
        Me.EndPointPrimitive40 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.27, 0.0, 0.0)
        Me.EndPointPrimitive40.Name = "EndPointPrimitive40"
        Me.EndPointPrimitive40.ReferenceToGuid = "1a94f0b80418494b81880afdabe49e55"
        Me.EndPointPrimitive40.Guid = Nothing
        Me.EndPointPrimitive40.Interaction = Nothing
        '
        'StartPointPrimitive44
        '
        Me.StartPointPrimitive44 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.0, 0.0, 0.0)
        Me.StartPointPrimitive44.Name = "StartPointPrimitive44"
        Me.StartPointPrimitive44.ReferenceToGuid = "ba0b8eb97e5a4a6b8d876746ffe40ba2"
        Me.StartPointPrimitive44.Guid = Nothing
        Me.StartPointPrimitive44.Interaction = Nothing
        '
        'EndPointPrimitive41
        '
        Me.EndPointPrimitive41 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.27, 0.0, 0.0)
        Me.EndPointPrimitive41.Name = "EndPointPrimitive41"
        Me.EndPointPrimitive41.ReferenceToGuid = "ba0b8eb97e5a4a6b8d876746ffe40ba2"
        Me.EndPointPrimitive41.Guid = Nothing
        Me.EndPointPrimitive41.Interaction = Nothing
        '
        'DataBand2
        '
        Me.DataBand2.DataRelationName = Nothing
        Me.DataBand2.Guid = Nothing
        Me.DataBand2.Interaction = Nothing
        Me.DataBand2.MasterComponent = Nothing
        '
        'GroupFooterBand2
        '
        Me.GroupFooterBand2 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        Me.GroupFooterBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 5.58, 7.79, 0.12)
        AddHandler Me.GroupFooterBand2.BeforePrint, New System.EventHandler(AddressOf Me.GroupFooterBand2_Conditions)
        Me.GroupFooterBand2.Name = "GroupFooterBand2"
        Me.GroupFooterBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupFooterBand2.Guid = Nothing
        Me.GroupFooterBand2.Interaction = Nothing
        '
        'GroupHeaderBand2
        '
        Me.GroupHeaderBand2 = New Stimulsoft.Report.Components.StiGroupHeaderBand()
        Me.GroupHeaderBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0, 6.0, 7.79, 0.27)
        Me.GroupHeaderBand2.Name = "GroupHeaderBand2"
        Me.GroupHeaderBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text56
        '
        Me.Text56 = New Stimulsoft.Report.Components.StiText()
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.04, 0.6, 0.22)
        Me.Text56.Guid = "8ea2c2fb26244aafa81de8d9acd1fbc9"
        Me.Text56.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text57
        '
        Me.Text57 = New Stimulsoft.Report.Components.StiText()
        Me.Text57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.05, 3.2, 0.22)
        Me.Text57.Guid = "df827c3349f84558ab08f655ed8a6bc9"
        Me.Text57.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text57.Name = "Text57"
        AddHandler Me.Text57.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text57__GetValue)
        Me.Text57.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text57.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text57.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text57.Interaction = Nothing
        Me.Text57.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text57.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text57.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text58
        '
        Me.Text58 = New Stimulsoft.Report.Components.StiText()
        Me.Text58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.04, 0.99, 0.22)
        Me.Text58.Guid = "f8fa3256856340f6963a3ca672e40493"
        Me.Text58.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text58.Name = "Text58"
        AddHandler Me.Text58.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text58__GetValue)
        Me.Text58.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text58.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text58.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text58.Interaction = Nothing
        Me.Text58.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text58.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text58.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text59
        '
        Me.Text59 = New Stimulsoft.Report.Components.StiText()
        Me.Text59.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.04, 0.85, 0.22)
        Me.Text59.Guid = "e6e7744df5bd4216bdcdea2e400e329b"
        Me.Text59.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text59.Name = "Text59"
        AddHandler Me.Text59.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text59__GetValue)
        Me.Text59.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text59.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text59.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text60
        '
        Me.Text60 = New Stimulsoft.Report.Components.StiText()
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.13, 0.04, 1.41, 0.22)
        Me.Text60.Guid = "0d0d601032f2473494dbf386413464c2"
        Me.Text60.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text60__GetValue)
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0#, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0.0#, 0.0#, 0.0#, 0.0#)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.04, 7.3, 0.01)
        Me.HorizontalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive4.Guid = "27803fddef9c43279006ae4e65801fb1"
        Me.HorizontalLinePrimitive4.Name = "HorizontalLinePrimitive4"
        Me.HorizontalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive4.Interaction = Nothing
        Me.HorizontalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.04, 0.0, 0.0)
        Me.StartPointPrimitive1.Name = "StartPointPrimitive1"
        Me.StartPointPrimitive1.ReferenceToGuid = "c2ab878fcec44a339512b2968d52cc2a"
        Me.StartPointPrimitive1.Guid = Nothing
        Me.StartPointPrimitive1.Interaction = Nothing
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.24, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive1.Name = "EndPointPrimitive1"
        Me.EndPointPrimitive1.ReferenceToGuid = "c2ab878fcec44a339512b2968d52cc2a"
        Me.EndPointPrimitive1.Guid = Nothing
        Me.EndPointPrimitive1.Interaction = Nothing
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.04, 0.0, 0.0)
        Me.StartPointPrimitive4.Name = "StartPointPrimitive4"
        Me.StartPointPrimitive4.ReferenceToGuid = "42719121b9cc495c856571088c2a2eee"
        Me.StartPointPrimitive4.Guid = Nothing
        Me.StartPointPrimitive4.Interaction = Nothing
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.84, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive4.Name = "EndPointPrimitive4"
        Me.EndPointPrimitive4.ReferenceToGuid = "42719121b9cc495c856571088c2a2eee"
        Me.EndPointPrimitive4.Guid = Nothing
        Me.EndPointPrimitive4.Interaction = Nothing
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.04, 0.0, 0.0)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "ee81c13a1e7d4836b8ca7f22224098fd"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.04, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "ee81c13a1e7d4836b8ca7f22224098fd"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.04, 0.0, 0.0)
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "36d8a55ce57f4bf49ea67c3d2c782e61"
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.94, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "36d8a55ce57f4bf49ea67c3d2c782e61"
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.04, 0.0, 0.0)
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "7fa43591d54a42a889486d31f75091f5"
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.04, 0.26, 0.0, 0.0)
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "7fa43591d54a42a889486d31f75091f5"
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.04, 0.0, 0.0)

        Me.InitializeComponent3()
    End Sub
End Class
