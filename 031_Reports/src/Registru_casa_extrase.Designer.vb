Partial Public Class Registru_casa_extrase
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent2()
        '
        'Text59
        '
        Me.Text59.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text59.Interaction = Nothing
        Me.Text59.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text59.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text59.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text59.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel5
        '
        Me.Panel5.Interaction = Nothing
        '
        'Text60
        '
        Me.Text60 = New Stimulsoft.Report.Components.StiText
        '
        'Text60
        '
        Me.Text60.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text60.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text60.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.64R, 0.27R, 1.12R, 0.2R)
        Me.Text60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text60.Guid = "48c2f17579b84539a0e08dfa28dd7334"
        Me.Text60.Interaction = Nothing
        Me.Text60.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text60.Name = "Text60"
        AddHandler Me.Text60.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text60__GetValue)
        Me.Text60.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text60.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text60.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text60.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 1.11R, 7.59R, 0.01R)
        Me.HorizontalLine8.Color = System.Drawing.Color.Black
        Me.HorizontalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine8.Guid = "ae7ed5eaaf404dedbff3972d6ef46830"
        Me.HorizontalLine8.Interaction = Nothing
        Me.HorizontalLine8.Name = "HorizontalLine8"
        Me.HorizontalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 1.31R, 7.59R, 0.01R)
        Me.HorizontalLine9.Color = System.Drawing.Color.Black
        Me.HorizontalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine9.Guid = "4a7b0e12233142819ec7d3a623ec1e63"
        Me.HorizontalLine9.Interaction = Nothing
        Me.HorizontalLine9.Name = "HorizontalLine9"
        Me.HorizontalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive11.Guid = Nothing
        Me.StartPointPrimitive11.Interaction = Nothing
        Me.StartPointPrimitive11.Name = "StartPointPrimitive11"
        Me.StartPointPrimitive11.ReferenceToGuid = "8ba1d2de35204f4db58d941cc4964c9e"
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.01R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive11.Guid = Nothing
        Me.EndPointPrimitive11.Interaction = Nothing
        Me.EndPointPrimitive11.Name = "EndPointPrimitive11"
        Me.EndPointPrimitive11.ReferenceToGuid = "8ba1d2de35204f4db58d941cc4964c9e"
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.37R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive12.Guid = Nothing
        Me.EndPointPrimitive12.Interaction = Nothing
        Me.EndPointPrimitive12.Name = "EndPointPrimitive12"
        Me.EndPointPrimitive12.ReferenceToGuid = "e1236bce46b44b78921d12f14c331c25"
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.98R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive13.Guid = Nothing
        Me.EndPointPrimitive13.Interaction = Nothing
        Me.EndPointPrimitive13.Name = "EndPointPrimitive13"
        Me.EndPointPrimitive13.ReferenceToGuid = "96b8f09e6d45473e80ca732ee7caae7d"
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive14
        '
        Me.EndPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.72R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive14.Guid = Nothing
        Me.EndPointPrimitive14.Interaction = Nothing
        Me.EndPointPrimitive14.Name = "EndPointPrimitive14"
        Me.EndPointPrimitive14.ReferenceToGuid = "425db6287bd0492baced51bc331b883d"
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.08R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive15.Guid = Nothing
        Me.StartPointPrimitive15.Interaction = Nothing
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "673800987fc5451e996b3560f4bba2a8"
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.88R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "673800987fc5451e996b3560f4bba2a8"
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive16.Guid = Nothing
        Me.StartPointPrimitive16.Interaction = Nothing
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "b046d5fff6fd48c5b38baba36c66c103"
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.88R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive16.Guid = Nothing
        Me.EndPointPrimitive16.Interaction = Nothing
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "b046d5fff6fd48c5b38baba36c66c103"
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.62R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive17.Guid = Nothing
        Me.StartPointPrimitive17.Interaction = Nothing
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "640d3501807240eca849dc3158faa806"
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.62R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "640d3501807240eca849dc3158faa806"
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.36R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive18.Guid = Nothing
        Me.StartPointPrimitive18.Interaction = Nothing
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "92a86eaf93fb4ebaa4a0faffb3a1a9a1"
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.36R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "92a86eaf93fb4ebaa4a0faffb3a1a9a1"
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive19.Guid = Nothing
        Me.StartPointPrimitive19.Interaction = Nothing
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "bd43af0cfc854afcb1859927e29dc175"
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "bd43af0cfc854afcb1859927e29dc175"
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.4R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive12.Guid = Nothing
        Me.StartPointPrimitive12.Interaction = Nothing
        Me.StartPointPrimitive12.Name = "StartPointPrimitive12"
        Me.StartPointPrimitive12.ReferenceToGuid = "e1236bce46b44b78921d12f14c331c25"
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.98R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive13.Guid = Nothing
        Me.StartPointPrimitive13.Interaction = Nothing
        Me.StartPointPrimitive13.Name = "StartPointPrimitive13"
        Me.StartPointPrimitive13.ReferenceToGuid = "96b8f09e6d45473e80ca732ee7caae7d"
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive14
        '
        Me.StartPointPrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.72R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive14.Guid = Nothing
        Me.StartPointPrimitive14.Interaction = Nothing
        Me.StartPointPrimitive14.Name = "StartPointPrimitive14"
        Me.StartPointPrimitive14.ReferenceToGuid = "425db6287bd0492baced51bc331b883d"
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.59R, 1.11R, 0.0R, 0.0R)
        Me.StartPointPrimitive20.Guid = Nothing
        Me.StartPointPrimitive20.Interaction = Nothing
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3e96b62cb7b64547bfb669f26e5d4d68"
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.59R, 1.31R, 0.0R, 0.0R)
        Me.EndPointPrimitive20.Guid = Nothing
        Me.EndPointPrimitive20.Interaction = Nothing
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "3e96b62cb7b64547bfb669f26e5d4d68"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Guid = Nothing
        Me.GroupHeader1.Interaction = Nothing
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1_BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1_EndRender)
        AddHandler Me.GroupHeader1.Rendering, New System.EventHandler(AddressOf Me.GroupHeader1_Rendering)
        '
        'GroupHeader2
        '
        Me.GroupHeader2 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeader2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeader2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 4.27R, 7.77R, 0.0R)
        AddHandler Me.GroupHeader2.GetValue, New Stimulsoft.Report.Events.StiValueEventHandler(AddressOf Me.GroupHeader2__GetValue)
        Me.GroupHeader2.Guid = Nothing
        Me.GroupHeader2.Interaction = Nothing
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Data1
        '
        Me.Data1 = New Stimulsoft.Report.Components.StiDataBand
        '
        'Data1
        '
        Me.Data1.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Data1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Data1.BusinessObjectGuid = Nothing
        Me.Data1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 4.57R, 7.77R, 0.14R)
        Me.Data1.DataRelationName = Nothing
        Me.Data1.DataSourceName = "wtbl"
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.Data1.Name = "Data1"
        Me.Data1.Sort = New String(-1) {}
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1_Rendering)
        '
        'Text1
        '
        Me.Text1 = New Stimulsoft.Report.Components.StiText
        '
        'Text1
        '
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06R, 0.02R, 0.26R, 0.2R)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text1.Guid = "217d6b7755c4451c9494cc7c72e9478c"
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text12
        '
        Me.Text12 = New Stimulsoft.Report.Components.StiText
        '
        'Text12
        '
        Me.Text12.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text12.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.33R, 0.02R, 0.67R, 0.2R)
        Me.Text12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text12.Guid = Nothing
        Me.Text12.Interaction = Nothing
        Me.Text12.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text12.Name = "Text12"
        AddHandler Me.Text12.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text12__GetValue)
        Me.Text12.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text12.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text12.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text13
        '
        Me.Text13 = New Stimulsoft.Report.Components.StiText
        '
        'Text13
        '
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.0R, 0.02R, 0.64R, 0.2R)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text13.Guid = "0688f73c973847a8ab1a6fd64eab26d4"
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText
        '
        'Text14
        '
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.74R, 0.02R, 1.36R, 0.2R)
        Me.Text14.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text14.Guid = "28408f2d7d1e4d7e92bc783c9f9ea10b"
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text14__GetValue)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text14.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText
        '
        'Text15
        '
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.09R, 0.02R, 0.71R, 0.2R)
        Me.Text15.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.Guid = "43c7af1140404a569b6999e0c236645c"
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text15__GetValue)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text16
        '
        Me.Text16 = New Stimulsoft.Report.Components.StiText
        '
        'Text16
        '
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.07R, 0.02R, 1.52R, 0.2R)
        Me.Text16.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Guid = "2a1801c9dd284d069fbed21f6677f0b4"
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        '
        'Text17
        '
        Me.Text17 = New Stimulsoft.Report.Components.StiText
        '
        'Text17
        '
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.62R, 0.02R, 0.68R, 0.2R)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text17.Guid = "ec1b121e2cc44695be266d23cf6953b2"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text18
        '
        Me.Text18 = New Stimulsoft.Report.Components.StiText
        '
        'Text18
        '
        Me.Text18.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text18.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.4R, 0.02R, 0.68R, 0.2R)
        Me.Text18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text18.Guid = "68679a39df204b7597db0e15b0b6945a"
        Me.Text18.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text18.Interaction = Nothing
        Me.Text18.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text18.Name = "Text18"
        AddHandler Me.Text18.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text18__GetValue)
        Me.Text18.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text18.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text18.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text18.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text19
        '
        Me.Text19 = New Stimulsoft.Report.Components.StiText
        '
        'Text19
        '
        Me.Text19.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text19.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.08R, 0.02R, 0.53R, 0.2R)
        Me.Text19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text19.Guid = "c8b8b7c132a548518edc3960171b083f"
        Me.Text19.Interaction = Nothing
        Me.Text19.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text19.Name = "Text19"
        AddHandler Me.Text19.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text19__GetValue)
        Me.Text19.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text19.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text19.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText
        '
        'Text28
        '
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8R, 0.02R, 0.27R, 0.2R)
        Me.Text28.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text28.Guid = "de0c0b4d5dba436a8d837f1680253f65"
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text28__GetValue)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text28.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'GroupFooter2
        '
        Me.GroupFooter2 = New Stimulsoft.Report.Components.StiGroupFooterBand
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupFooter2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 5.01R, 7.77R, 0.2R)
        AddHandler Me.GroupFooter2.BeforePrint, New System.EventHandler(AddressOf Me.GroupFooter2_Conditions)
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Panel3
        '
        Me.Panel3 = New Stimulsoft.Report.Components.StiPanel
        '
        'Panel3
        '
        Me.Panel3.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Beige, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Panel3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.28R, 0.01R, 6.24R, 0.16R)
        Me.Panel3.Name = "Panel3"
        '
        'Text29
        '
        Me.Text29 = New Stimulsoft.Report.Components.StiText
        '
        'Text29
        '
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.76R, 0.0R, 0.9R, 0.2R)
        Me.Text29.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text29.Guid = "e32458673f604d77bfd6b2474e935133"
        Me.Text29.Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text33
        '
        Me.Text33 = New Stimulsoft.Report.Components.StiText
        '
        'Text33
        '
        Me.Text33.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text33.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16R, 0.0R, 0.6R, 0.2R)
        Me.Text33.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text33.Guid = Nothing
        Me.Text33.Interaction = Nothing
        Me.Text33.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text33.Name = "Text33"
        AddHandler Me.Text33.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text33__GetValue)
        Me.Text33.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text33.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text33.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text34
        '
        Me.Text34 = New Stimulsoft.Report.Components.StiText
        '
        'Text34
        '
        Me.Text34.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text34.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.34R, 0.0R, 0.68R, 0.2R)
        Me.Text34.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text34.Guid = "547c0c1528f3408b8a306adc21bb6091"
        Me.Text34.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text34.Interaction = Nothing
        Me.Text34.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text34.Name = "Text34"
        AddHandler Me.Text34.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text34__GetValue)
        Me.Text34.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text34.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text34.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText
        '
        'Text36
        '
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.14R, 0.0R, 0.68R, 0.2R)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text36.Guid = "f496975d85534d2b93a15d8ca3805089"
        Me.Text36.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text36__GetValue)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text36.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'HorizontalLine4
        '
        Me.HorizontalLine4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine4
        '
        Me.HorizontalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.0R, 6.32R, 0.01R)
        Me.HorizontalLine4.Color = System.Drawing.Color.Black
        Me.HorizontalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine4.Guid = "236ca53cc3794d43955a1ac2d871ee15"
        Me.HorizontalLine4.Interaction = Nothing
        Me.HorizontalLine4.Name = "HorizontalLine4"
        Me.HorizontalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine4.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.Panel3.Guid = Nothing
        Me.Panel3.Interaction = Nothing
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.28R, 0.17R, 6.32R, 0.01R)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Guid = "5a6fa632514641b8aae642059ccee635"
        Me.HorizontalLine3.Interaction = Nothing
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.GroupFooter2.Guid = Nothing
        Me.GroupFooter2.Interaction = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.Top, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupFooter1.CanShrink = True
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 5.51R, 7.77R, 1.2R)
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Panel7
        '
        Me.Panel7 = New Stimulsoft.Report.Components.StiPanel
        '
        'Panel7
        '
        Me.Panel7.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel7.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Panel7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5R, 0.01R, 1.58R, 0.24R)
        Me.Panel7.Guid = "bc10926f808c4992af7a72efc4899db2"
        Me.Panel7.Name = "Panel7"
        '
        'Text23
        '
        Me.Text23 = New Stimulsoft.Report.Components.StiText
        '
        'Text23
        '
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 0.05R, 0.8R, 0.2R)
        Me.Text23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text23.Guid = Nothing
        Me.Text23.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text23__GetValue)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text23.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text24
        '
        Me.Text24 = New Stimulsoft.Report.Components.StiText
        '
        'Text24
        '
        Me.Text24.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text24.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8R, 0.05R, 0.78R, 0.2R)
        Me.Text24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text24.Guid = "cf93eef8dbc8499cbe624699efd707c0"
        Me.Text24.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text24.Interaction = Nothing
        Me.Text24.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text24.Name = "Text24"
        AddHandler Me.Text24.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text24__GetValue)
        Me.Text24.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text24.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text24.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text24.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Panel7.Interaction = Nothing
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel
        '
        'Panel1
        '
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.36R, 0.01R, 2.7R, 0.24R)
        Me.Panel1.Name = "Panel1"
        '
        'Text20
        '
        Me.Text20 = New Stimulsoft.Report.Components.StiText
        '
        'Text20
        '
        Me.Text20.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text20.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04R, 0.02R, 0.4R, 0.2R)
        Me.Text20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text20.Guid = Nothing
        Me.Text20.Interaction = Nothing
        Me.Text20.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text20.Name = "Text20"
        AddHandler Me.Text20.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text20__GetValue)
        Me.Text20.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text20.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text20.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text21
        '
        Me.Text21 = New Stimulsoft.Report.Components.StiText
        '
        'Text21
        '
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.64R, 0.02R, 0.7R, 0.2R)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text21.Guid = "6b771a950fce4d52ae0876927075b5f2"
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text22
        '
        Me.Text22 = New Stimulsoft.Report.Components.StiText
        '
        'Text22
        '
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8R, 0.02R, 0.8R, 0.2R)
        AddHandler Me.Text22.BeforePrint, New System.EventHandler(AddressOf Me.Text22_Conditions)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text22.Guid = Nothing
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        '
        'Panel6
        '
        Me.Panel6 = New Stimulsoft.Report.Components.StiPanel
        '
        'Panel6
        '
        Me.Panel6.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Panel6.CanShrink = True
        Me.Panel6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.32R, 0.57R, 7.38R, 0.58R)
        AddHandler Me.Panel6.BeforePrint, New System.EventHandler(AddressOf Me.Panel6_Conditions)
        Me.Panel6.GrowToHeight = True
        Me.Panel6.Name = "Panel6"
        '
        'Text61
        '
        Me.Text61 = New Stimulsoft.Report.Components.StiText
        '
        'Text61
        '
        Me.Text61.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text61.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text61.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.7R, 0.06R, 1.96R, 0.24R)
        Me.Text61.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text61.Guid = "eb573defbc5047ac8bfcc3f945a474bb"
        Me.Text61.Interaction = Nothing
        Me.Text61.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text61.Name = "Text61"
        AddHandler Me.Text61.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text61__GetValue)
        Me.Text61.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text61.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text61.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text62
        '
        Me.Text62 = New Stimulsoft.Report.Components.StiText
        '
        'Text62
        '
        Me.Text62.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text62.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text62.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.66R, 0.06R, 0.8R, 0.24R)
        Me.Text62.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text62.Guid = "77cba914994b4732b4ce515556a1fc91"
        Me.Text62.Interaction = Nothing
        Me.Text62.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text62.Name = "Text62"
        AddHandler Me.Text62.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text62__GetValue)
        Me.Text62.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text62.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text62.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text65
        '
        Me.Text65 = New Stimulsoft.Report.Components.StiText
        '
        'Text65
        '
        Me.Text65.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text65.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text65.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.62R, 0.38R, 2.42R, 0.16R)
        Me.Text65.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text65.Guid = "85d238d90b3f4021a6de238061fdc968"
        Me.Text65.Interaction = Nothing
        Me.Text65.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text65.Name = "Text65"
        AddHandler Me.Text65.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text65__GetValue)
        Me.Text65.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text65.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text65.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text68
        '
        Me.Text68 = New Stimulsoft.Report.Components.StiText
        '
        'Text68
        '
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.08R, 0.38R, 2.26R, 0.16R)
        Me.Text68.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text68.Guid = "2f92a5f46a804c31a8c2745b1e931c5b"
        Me.Text68.Interaction = Nothing
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text68.Name = "Text68"
        AddHandler Me.Text68.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text68__GetValue)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text64
        '
        Me.Text64 = New Stimulsoft.Report.Components.StiText
        '
        'Text64
        '
        Me.Text64.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text64.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text64.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02R, 0.38R, 2.56R, 0.16R)
        Me.Text64.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text64.Guid = "dbdad4e4b37449028d4cee85a57827b7"
        Me.Text64.Interaction = Nothing
        Me.Text64.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text64.Name = "Text64"
        AddHandler Me.Text64.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text64__GetValue)
        Me.Text64.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text64.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text64.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'HorizontalLine11
        '
        Me.HorizontalLine11 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine11
        '
        Me.HorizontalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.34R, 0.22R, 1.64R, 0.01R)
        Me.HorizontalLine11.Color = System.Drawing.Color.Black
        Me.HorizontalLine11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine11.Guid = "47dee61f757847bf98dbdbb6cee31b8f"
        Me.HorizontalLine11.Interaction = Nothing
        Me.HorizontalLine11.Name = "HorizontalLine11"
        Me.HorizontalLine11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine12
        '
        Me.HorizontalLine12 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine12
        '
        Me.HorizontalLine12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.66R, 0.22R, 1.64R, 0.01R)
        Me.HorizontalLine12.Color = System.Drawing.Color.Black
        Me.HorizontalLine12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine12.Guid = "1837006a164a407a9e68ffb8d63eae39"
        Me.HorizontalLine12.Interaction = Nothing
        Me.HorizontalLine12.Name = "HorizontalLine12"
        Me.HorizontalLine12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.Panel6.Guid = Nothing
        Me.Panel6.Interaction = Nothing
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        AddHandler Me.GroupFooter1.AfterPrint, New System.EventHandler(AddressOf Me.GroupFooter1_AfterPrint)
        '
        'ReportSummary1
        '
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 7.01R, 7.77R, 0.24R)
        AddHandler Me.ReportSummary1.BeforePrint, New System.EventHandler(AddressOf Me.ReportSummary1_Conditions)
        Me.ReportSummary1.Name = "ReportSummary1"
        '
        'Panel8
        '
        Me.Panel8 = New Stimulsoft.Report.Components.StiPanel
        '
        'Panel8
        '
        Me.Panel8.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel8.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Panel8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.5R, 0.0R, 1.58R, 0.24R)
        Me.Panel8.Guid = "730ee5cc7ca14bce852111428d1b9c39"
        Me.Panel8.Name = "Panel8"
        '
        'Text66
        '
        Me.Text66 = New Stimulsoft.Report.Components.StiText
        '
        'Text66
        '
        Me.Text66.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text66.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text66.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.8R, 0.02R, 0.77R, 0.2R)
        Me.Text66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text66.Guid = Nothing
        Me.Text66.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text66.Interaction = Nothing
        Me.Text66.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text66.Name = "Text66"
        AddHandler Me.Text66.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text66__GetValue)
        Me.Text66.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text66.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, True, False, " ")
        Me.Text66.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text66.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Panel8.Interaction = Nothing
        '
        'Panel4
        '
        Me.Panel4 = New Stimulsoft.Report.Components.StiPanel
        '
        'Panel4
        '
        Me.Panel4.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.WhiteSmoke, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.WhiteSmoke)
        Me.Panel4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.36R, 0.01R, 2.71R, 0.2R)
        Me.Panel4.Guid = "e938c1a0557646d2a5825ebf8b914f89"
        Me.Panel4.Name = "Panel4"
        '
        'Text31
        '
        Me.Text31 = New Stimulsoft.Report.Components.StiText
        '
        'Text31
        '
        Me.Text31.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text31.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02R, 0.0R, 0.88R, 0.2R)
        Me.Text31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text31.Guid = "9103928b92a74349af7397080e1ed098"
        Me.Text31.Interaction = Nothing
        Me.Text31.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text31.Name = "Text31"
        AddHandler Me.Text31.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text31__GetValue)
        Me.Text31.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text31.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text31.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text32
        '
        Me.Text32 = New Stimulsoft.Report.Components.StiText
        '
        'Text32
        '
        Me.Text32.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text32.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.8R, 0.0R, 0.8R, 0.2R)
        AddHandler Me.Text32.BeforePrint, New System.EventHandler(AddressOf Me.Text32_Conditions)
        Me.Text32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text32.Guid = "12cc0829c74f4d9898b942be3d36301f"
        Me.Text32.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text32.Interaction = Nothing
        Me.Text32.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text32.Name = "Text32"
        Me.Text32.ProcessAtEnd = True
        AddHandler Me.Text32.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text32__GetValue)
        Me.Text32.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text32.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, True, False, " ")
        Me.Text32.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text32.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Panel4.Interaction = Nothing
        '
        'Text67
        '
        Me.Text67 = New Stimulsoft.Report.Components.StiText
        '
        'Text67
        '
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.46R, 0.02R, 0.85R, 0.2R)
        Me.Text67.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text67.Guid = "04786cd1f3454c03bd1b1a4e71f4c500"
        Me.Text67.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text67.Interaction = Nothing
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text67__GetValue)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, " ", 3, True, False, " ")
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'ReportSummary2
        '
        Me.ReportSummary2 = New Stimulsoft.Report.Components.StiReportSummaryBand
        '
        'ReportSummary2
        '
        Me.ReportSummary2.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.ReportSummary2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 7.55R, 7.77R, 0.77R)
        AddHandler Me.ReportSummary2.BeforePrint, New System.EventHandler(AddressOf Me.ReportSummary2_Conditions)
        Me.ReportSummary2.Name = "ReportSummary2"
        '
        'Text56
        '
        Me.Text56 = New Stimulsoft.Report.Components.StiText
        '
        'Text56
        '
        Me.Text56.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text56.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.73R, 0.11R, 1.92R, 0.25R)
        Me.Text56.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text56.Guid = "2b90cd217bd0489abbe5d49c6ecd30af"
        Me.Text56.Interaction = Nothing
        Me.Text56.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text56.Name = "Text56"
        AddHandler Me.Text56.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text56__GetValue)
        Me.Text56.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text56.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text56.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text55
        '
        Me.Text55 = New Stimulsoft.Report.Components.StiText
        '
        'Text55
        '
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.68R, 0.11R, 0.8R, 0.25R)
        Me.Text55.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Text55.Guid = "96e0b7f5a644432196b731f828742190"
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text55__GetValue)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text55.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text154
        '
        Me.Text154 = New Stimulsoft.Report.Components.StiText
        '
        'Text154
        '
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.12R, 0.53R, 2.57R, 0.17R)
        Me.Text154.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text154.Guid = "88310bd1dbc245f4b1c512df2ffcdac7"
        Me.Text154.Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text154.Name = "Text154"
        AddHandler Me.Text154.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text154__GetValue)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text154.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text155
        '
        Me.Text155 = New Stimulsoft.Report.Components.StiText
        '
        'Text155
        '
        Me.Text155.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text155.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text155.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.81R, 0.53R, 2.51R, 0.17R)
        Me.Text155.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text155.Guid = "04ef18599d554dfb84158ee3571c861d"
        Me.Text155.Interaction = Nothing
        Me.Text155.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text155.Name = "Text155"
        AddHandler Me.Text155.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text155__GetValue)
        Me.Text155.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text155.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text155.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'Text63
        '
        Me.Text63 = New Stimulsoft.Report.Components.StiText
        '
        'Text63
        '
        Me.Text63.Border = New Stimulsoft.Base.Drawing.StiBorder(Global.Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0R, Global.Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text63.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text63.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.43R, 0.53R, 2.26R, 0.17R)
        Me.Text63.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text63.Guid = "15b96494cc1349ac9913d2fc15d92bc7"
        Me.Text63.Interaction = Nothing
        Me.Text63.Margins = New Stimulsoft.Report.Components.StiMargins(0.0R, 0.0R, 0.0R, 0.0R)
        Me.Text63.Name = "Text63"
        AddHandler Me.Text63.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text63__GetValue)
        Me.Text63.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text63.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text63.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.38R, 0.26R, 1.65R, 0.01R)
        Me.HorizontalLine6.Color = System.Drawing.Color.Black
        Me.HorizontalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine6.Guid = "dc498057ba9047cf888c11cccf1a8d2a"
        Me.HorizontalLine6.Interaction = Nothing
        Me.HorizontalLine6.Name = "HorizontalLine6"
        Me.HorizontalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.68R, 0.26R, 1.65R, 0.01R)
        Me.HorizontalLine7.Color = System.Drawing.Color.Black
        Me.HorizontalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine7.Guid = "2feae03cd9e1428391a3de985ff1d778"
        Me.HorizontalLine7.Interaction = Nothing
        Me.HorizontalLine7.Name = "HorizontalLine7"
        Me.HorizontalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.ReportSummary2.Guid = Nothing
        Me.ReportSummary2.Interaction = Nothing
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        '
        'VerticalLine1
        '
        Me.VerticalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.0R, 1.6R, 0.01R, 0.2R)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.InitializeComponent3()
    End Sub
End Class
