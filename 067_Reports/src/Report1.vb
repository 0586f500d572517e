Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    
    Public Sub InitializeComponent3()
        Me.EndPointPrimitive38.Interaction = Nothing
        Me.StartPointPrimitive42 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive42
        '
        Me.StartPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.71, 0!, 0!, 0!)
        Me.StartPointPrimitive42.Name = "StartPointPrimitive42"
        Me.StartPointPrimitive42.ReferenceToGuid = "e18f9e743d624bda82477f57cd4f5afa"
        Me.StartPointPrimitive42.Guid = Nothing
        Me.StartPointPrimitive42.Interaction = Nothing
        Me.EndPointPrimitive39 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive39
        '
        Me.EndPointPrimitive39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.2, 0!, 0!)
        Me.EndPointPrimitive39.Name = "EndPointPrimitive39"
        Me.EndPointPrimitive39.ReferenceToGuid = "e18f9e743d624bda82477f57cd4f5afa"
        Me.EndPointPrimitive39.Guid = Nothing
        Me.EndPointPrimitive39.Interaction = Nothing
        Me.StartPointPrimitive43 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive43
        '
        Me.StartPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.06, 0!, 0!, 0!)
        Me.StartPointPrimitive43.Name = "StartPointPrimitive43"
        Me.StartPointPrimitive43.ReferenceToGuid = "63596005216b4144bcc3ad230ebc3dbf"
        Me.StartPointPrimitive43.Guid = Nothing
        Me.StartPointPrimitive43.Interaction = Nothing
        Me.EndPointPrimitive40 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive40
        '
        Me.EndPointPrimitive40.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.05, 0.2, 0!, 0!)
        Me.EndPointPrimitive40.Name = "EndPointPrimitive40"
        Me.EndPointPrimitive40.ReferenceToGuid = "63596005216b4144bcc3ad230ebc3dbf"
        Me.EndPointPrimitive40.Guid = Nothing
        Me.EndPointPrimitive40.Interaction = Nothing
        Me.StartPointPrimitive44 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive44
        '
        Me.StartPointPrimitive44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.49, 0!, 0!, 0!)
        Me.StartPointPrimitive44.Name = "StartPointPrimitive44"
        Me.StartPointPrimitive44.ReferenceToGuid = "d8fb6a0b7f0a4f3f8e5c3a57e6ec220f"
        Me.StartPointPrimitive44.Guid = Nothing
        Me.StartPointPrimitive44.Interaction = Nothing
        Me.EndPointPrimitive41 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive41
        '
        Me.EndPointPrimitive41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.49, 0.2, 0!, 0!)
        Me.EndPointPrimitive41.Name = "EndPointPrimitive41"
        Me.EndPointPrimitive41.ReferenceToGuid = "d8fb6a0b7f0a4f3f8e5c3a57e6ec220f"
        Me.EndPointPrimitive41.Guid = Nothing
        Me.EndPointPrimitive41.Interaction = Nothing
        Me.StartPointPrimitive46 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive46
        '
        Me.StartPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 0!, 0!, 0!)
        Me.StartPointPrimitive46.Name = "StartPointPrimitive46"
        Me.StartPointPrimitive46.ReferenceToGuid = "6e7c1f9f0a4a48b8b334f5ff309fabdd"
        Me.StartPointPrimitive46.Guid = Nothing
        Me.StartPointPrimitive46.Interaction = Nothing
        Me.EndPointPrimitive42 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive42
        '
        Me.EndPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 0.2, 0!, 0!)
        Me.EndPointPrimitive42.Name = "EndPointPrimitive42"
        Me.EndPointPrimitive42.ReferenceToGuid = "6e7c1f9f0a4a48b8b334f5ff309fabdd"
        Me.EndPointPrimitive42.Guid = Nothing
        Me.EndPointPrimitive42.Interaction = Nothing
        Me.StartPointPrimitive48 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive48
        '
        Me.StartPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.11, 0!, 0!, 0!)
        Me.StartPointPrimitive48.Name = "StartPointPrimitive48"
        Me.StartPointPrimitive48.ReferenceToGuid = "fc1aada88e8c4ba78a72f8091228ff89"
        Me.StartPointPrimitive48.Guid = Nothing
        Me.StartPointPrimitive48.Interaction = Nothing
        Me.EndPointPrimitive43 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive43
        '
        Me.EndPointPrimitive43.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.1, 0.2, 0!, 0!)
        Me.EndPointPrimitive43.Name = "EndPointPrimitive43"
        Me.EndPointPrimitive43.ReferenceToGuid = "fc1aada88e8c4ba78a72f8091228ff89"
        Me.EndPointPrimitive43.Guid = Nothing
        Me.EndPointPrimitive43.Interaction = Nothing
        Me.StartPointPrimitive50 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive50
        '
        Me.StartPointPrimitive50.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.53, 0!, 0!, 0!)
        Me.StartPointPrimitive50.Name = "StartPointPrimitive50"
        Me.StartPointPrimitive50.ReferenceToGuid = "22f090bd89f548de891ed783555c2ed7"
        Me.StartPointPrimitive50.Guid = Nothing
        Me.StartPointPrimitive50.Interaction = Nothing
        Me.EndPointPrimitive44 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive44
        '
        Me.EndPointPrimitive44.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.53, 0.2, 0!, 0!)
        Me.EndPointPrimitive44.Name = "EndPointPrimitive44"
        Me.EndPointPrimitive44.ReferenceToGuid = "22f090bd89f548de891ed783555c2ed7"
        Me.EndPointPrimitive44.Guid = Nothing
        Me.EndPointPrimitive44.Interaction = Nothing
        Me.StartPointPrimitive51 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive51
        '
        Me.StartPointPrimitive51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.88, 0!, 0!, 0!)
        Me.StartPointPrimitive51.Name = "StartPointPrimitive51"
        Me.StartPointPrimitive51.ReferenceToGuid = "b01936486a834322a2a73f1892e07ce0"
        Me.StartPointPrimitive51.Guid = Nothing
        Me.StartPointPrimitive51.Interaction = Nothing
        Me.EndPointPrimitive51 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive51
        '
        Me.EndPointPrimitive51.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.88, 0.2, 0!, 0!)
        Me.EndPointPrimitive51.Name = "EndPointPrimitive51"
        Me.EndPointPrimitive51.ReferenceToGuid = "b01936486a834322a2a73f1892e07ce0"
        Me.EndPointPrimitive51.Guid = Nothing
        Me.EndPointPrimitive51.Interaction = Nothing
        Me.StartPointPrimitive52 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive52
        '
        Me.StartPointPrimitive52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.21, 0!, 0!, 0!)
        Me.StartPointPrimitive52.Name = "StartPointPrimitive52"
        Me.StartPointPrimitive52.ReferenceToGuid = "f7b05d3d839e485f89d32df6c1c672ee"
        Me.StartPointPrimitive52.Guid = Nothing
        Me.StartPointPrimitive52.Interaction = Nothing
        Me.EndPointPrimitive52 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive52
        '
        Me.EndPointPrimitive52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.21, 0.2, 0!, 0!)
        Me.EndPointPrimitive52.Name = "EndPointPrimitive52"
        Me.EndPointPrimitive52.ReferenceToGuid = "f7b05d3d839e485f89d32df6c1c672ee"
        Me.EndPointPrimitive52.Guid = Nothing
        Me.EndPointPrimitive52.Interaction = Nothing
        Me.StartPointPrimitive53 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive53
        '
        Me.StartPointPrimitive53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.67, 0!, 0!, 0!)
        Me.StartPointPrimitive53.Name = "StartPointPrimitive53"
        Me.StartPointPrimitive53.ReferenceToGuid = "6a7a4b7386a4499481dbda948568fd32"
        Me.StartPointPrimitive53.Guid = Nothing
        Me.StartPointPrimitive53.Interaction = Nothing
        Me.EndPointPrimitive53 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive53
        '
        Me.EndPointPrimitive53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.67, 0.2, 0!, 0!)
        Me.EndPointPrimitive53.Name = "EndPointPrimitive53"
        Me.EndPointPrimitive53.ReferenceToGuid = "6a7a4b7386a4499481dbda948568fd32"
        Me.EndPointPrimitive53.Guid = Nothing
        Me.EndPointPrimitive53.Interaction = Nothing
        Me.StartPointPrimitive54 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive54
        '
        Me.StartPointPrimitive54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.01, 0!, 0!, 0!)
        Me.StartPointPrimitive54.Name = "StartPointPrimitive54"
        Me.StartPointPrimitive54.ReferenceToGuid = "0e49a96fa0d4464089312558c7999db7"
        Me.StartPointPrimitive54.Guid = Nothing
        Me.StartPointPrimitive54.Interaction = Nothing
        Me.EndPointPrimitive54 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive54
        '
        Me.EndPointPrimitive54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.01, 0.2, 0!, 0!)
        Me.EndPointPrimitive54.Name = "EndPointPrimitive54"
        Me.EndPointPrimitive54.ReferenceToGuid = "0e49a96fa0d4464089312558c7999db7"
        Me.EndPointPrimitive54.Guid = Nothing
        Me.EndPointPrimitive54.Interaction = Nothing
        Me.StartPointPrimitive55 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive55
        '
        Me.StartPointPrimitive55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.48, 0!, 0!, 0!)
        Me.StartPointPrimitive55.Name = "StartPointPrimitive55"
        Me.StartPointPrimitive55.ReferenceToGuid = "8690046b4b17408bac8d8cadcd8a2107"
        Me.StartPointPrimitive55.Guid = Nothing
        Me.StartPointPrimitive55.Interaction = Nothing
        Me.EndPointPrimitive55 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive55
        '
        Me.EndPointPrimitive55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.48, 0.2, 0!, 0!)
        Me.EndPointPrimitive55.Name = "EndPointPrimitive55"
        Me.EndPointPrimitive55.ReferenceToGuid = "8690046b4b17408bac8d8cadcd8a2107"
        Me.EndPointPrimitive55.Guid = Nothing
        Me.EndPointPrimitive55.Interaction = Nothing
        Me.StartPointPrimitive56 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive56
        '
        Me.StartPointPrimitive56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.85, 0!, 0!, 0!)
        Me.StartPointPrimitive56.Name = "StartPointPrimitive56"
        Me.StartPointPrimitive56.ReferenceToGuid = "07011d6891a34a7daa3625f710601ba4"
        Me.StartPointPrimitive56.Guid = Nothing
        Me.StartPointPrimitive56.Interaction = Nothing
        Me.EndPointPrimitive56 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive56
        '
        Me.EndPointPrimitive56.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.85, 0.2, 0!, 0!)
        Me.EndPointPrimitive56.Name = "EndPointPrimitive56"
        Me.EndPointPrimitive56.ReferenceToGuid = "07011d6891a34a7daa3625f710601ba4"
        Me.EndPointPrimitive56.Guid = Nothing
        Me.EndPointPrimitive56.Interaction = Nothing
        Me.StartPointPrimitive57 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive57
        '
        Me.StartPointPrimitive57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.3, 0!, 0!, 0!)
        Me.StartPointPrimitive57.Name = "StartPointPrimitive57"
        Me.StartPointPrimitive57.ReferenceToGuid = "c8949f81bd8a466ba3bdd69bd0e295a6"
        Me.StartPointPrimitive57.Guid = Nothing
        Me.StartPointPrimitive57.Interaction = Nothing
        Me.EndPointPrimitive57 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive57
        '
        Me.EndPointPrimitive57.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.3, 0.2, 0!, 0!)
        Me.EndPointPrimitive57.Name = "EndPointPrimitive57"
        Me.EndPointPrimitive57.ReferenceToGuid = "c8949f81bd8a466ba3bdd69bd0e295a6"
        Me.EndPointPrimitive57.Guid = Nothing
        Me.EndPointPrimitive57.Interaction = Nothing
        Me.StartPointPrimitive58 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive58
        '
        Me.StartPointPrimitive58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.79, 0.01, 0!, 0!)
        Me.StartPointPrimitive58.Name = "StartPointPrimitive58"
        Me.StartPointPrimitive58.ReferenceToGuid = "802e919fcecf4af2b6825ca37f64643e"
        Me.StartPointPrimitive58.Guid = Nothing
        Me.StartPointPrimitive58.Interaction = Nothing
        Me.EndPointPrimitive58 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive58
        '
        Me.EndPointPrimitive58.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.79, 0.21, 0!, 0!)
        Me.EndPointPrimitive58.Name = "EndPointPrimitive58"
        Me.EndPointPrimitive58.ReferenceToGuid = "802e919fcecf4af2b6825ca37f64643e"
        Me.EndPointPrimitive58.Guid = Nothing
        Me.EndPointPrimitive58.Interaction = Nothing
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.35, 0!, 0!, 0!)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "83f7ceaa70a04f0d8d460cda640746fe"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.35, 0.2, 0!, 0!)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "83f7ceaa70a04f0d8d460cda640746fe"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.35, 0!, 0!, 0!)
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "807b90af4787434c811975b9dd42a149"
        Me.StartPointPrimitive22.Guid = Nothing
        Me.StartPointPrimitive22.Interaction = Nothing
        Me.EndPointPrimitive45 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.35, 0.2, 0!, 0!)
        Me.EndPointPrimitive45.Name = "EndPointPrimitive45"
        Me.EndPointPrimitive45.ReferenceToGuid = "807b90af4787434c811975b9dd42a149"
        Me.EndPointPrimitive45.Guid = Nothing
        Me.EndPointPrimitive45.Interaction = Nothing
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.14, 0!, 0!, 0!)
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "ec03501e33df48b78ad160c39bbbc770"
        Me.StartPointPrimitive23.Guid = Nothing
        Me.StartPointPrimitive23.Interaction = Nothing
        Me.EndPointPrimitive46 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.14, 0.2, 0!, 0!)
        Me.EndPointPrimitive46.Name = "EndPointPrimitive46"
        Me.EndPointPrimitive46.ReferenceToGuid = "ec03501e33df48b78ad160c39bbbc770"
        Me.EndPointPrimitive46.Guid = Nothing
        Me.EndPointPrimitive46.Interaction = Nothing
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.93, 0!, 0!, 0!)
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3b5fc7e051344b2ebafbfd8bac5cbb3c"
        Me.StartPointPrimitive24.Guid = Nothing
        Me.StartPointPrimitive24.Interaction = Nothing
        Me.EndPointPrimitive47 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.93, 0.2, 0!, 0!)
        Me.EndPointPrimitive47.Name = "EndPointPrimitive47"
        Me.EndPointPrimitive47.ReferenceToGuid = "3b5fc7e051344b2ebafbfd8bac5cbb3c"
        Me.EndPointPrimitive47.Guid = Nothing
        Me.EndPointPrimitive47.Interaction = Nothing
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.69, 0.01, 0!, 0!)
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "b76f050ffcb04375b48f37efd5a843bf"
        Me.StartPointPrimitive25.Guid = Nothing
        Me.StartPointPrimitive25.Interaction = Nothing
        Me.EndPointPrimitive48 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.69, 0.21, 0!, 0!)
        Me.EndPointPrimitive48.Name = "EndPointPrimitive48"
        Me.EndPointPrimitive48.ReferenceToGuid = "b76f050ffcb04375b48f37efd5a843bf"
        Me.EndPointPrimitive48.Guid = Nothing
        Me.EndPointPrimitive48.Interaction = Nothing
        Me.Data1.DataRelationName = Nothing
        Me.Data1.Guid = Nothing
        Me.Data1.Interaction = Nothing
        Me.Data1.MasterComponent = Nothing
        Me.GroupFooter1 = New Stimulsoft.Report.Components.StiGroupFooterBand()
        '
        'GroupFooter1
        '
        Me.GroupFooter1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0!, 2.95, 11.1, 0.23)
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooter1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6 = New Stimulsoft.Report.Components.StiText()
        '
        'Text6
        '
        Me.Text6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.64, 0.01, 0.84, 0.2)
        Me.Text6.Guid = "730eada9438844e89434dda1853e5c49"
        Me.Text6.Name = "Text6"
        AddHandler Me.Text6.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text6__GetValue)
        Me.Text6.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text6.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text6.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Interaction = Nothing
        Me.Text6.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text6.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text6.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text6.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text13 = New Stimulsoft.Report.Components.StiText()
        '
        'Text13
        '
        Me.Text13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.61, 0.01, 0.26, 0.2)
        Me.Text13.Guid = "c91e630de8d0487987a11951c5ac5b61"
        Me.Text13.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text13.Name = "Text13"
        AddHandler Me.Text13.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text13__GetValue)
        Me.Text13.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text13.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text16 = New Stimulsoft.Report.Components.StiText()
        '
        'Text16
        '
        Me.Text16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.86, 0.01, 0.29, 0.2)
        Me.Text16.Guid = "994a8b79e7e046828133b15a3f6c7645"
        Me.Text16.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text16.Name = "Text16"
        AddHandler Me.Text16.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text16__GetValue)
        Me.Text16.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text16.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text16.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text16.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text16.Interaction = Nothing
        Me.Text16.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text16.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text16.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text16.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text17 = New Stimulsoft.Report.Components.StiText()
        '
        'Text17
        '
        Me.Text17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.15, 0.01, 0.26, 0.2)
        Me.Text17.Guid = "7355232efc6949c585c9ff1b6ef97f12"
        Me.Text17.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text17.Name = "Text17"
        AddHandler Me.Text17.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text17__GetValue)
        Me.Text17.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text17.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text17.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text17.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text17.Interaction = Nothing
        Me.Text17.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text17.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text17.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text17.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text21 = New Stimulsoft.Report.Components.StiText()
        '
        'Text21
        '
        Me.Text21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.42, 0.01, 0.27, 0.2)
        Me.Text21.Guid = "5d26313465ec4bdd900f0c5e4de05a1f"
        Me.Text21.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text21.Name = "Text21"
        AddHandler Me.Text21.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text21__GetValue)
        Me.Text21.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text21.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text21.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text21.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text21.Interaction = Nothing
        Me.Text21.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text21.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text21.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text21.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text27 = New Stimulsoft.Report.Components.StiText()
        '
        'Text27
        '
        Me.Text27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.7, 0.01, 0.3, 0.2)
        Me.Text27.Guid = "151236a4b9df4aa8a3b392856f60bc9c"
        Me.Text27.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text27.Name = "Text27"
        AddHandler Me.Text27.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text27__GetValue)
        Me.Text27.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text27.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text27.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text27.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text27.Interaction = Nothing
        Me.Text27.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text27.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text27.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text27.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text29 = New Stimulsoft.Report.Components.StiText()
        '
        'Text29
        '
        Me.Text29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5, 0.01, 0.3, 0.2)
        Me.Text29.Guid = "1581b99063b2479d8065bfac31f07291"
        Me.Text29.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text29.Name = "Text29"
        AddHandler Me.Text29.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text29__GetValue)
        Me.Text29.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text29.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text29.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text29.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text29.Interaction = Nothing
        Me.Text29.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text29.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text29.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text29.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text70 = New Stimulsoft.Report.Components.StiText()
        '
        'Text70
        '
        Me.Text70.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.36, 0.01, 0.35, 0.2)
        Me.Text70.Guid = "56176e0a70d44808bb77351ef3e89c05"
        Me.Text70.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text70.Name = "Text70"
        AddHandler Me.Text70.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text70__GetValue)
        Me.Text70.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text70.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text70.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text70.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text70.Interaction = Nothing
        Me.Text70.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text70.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text70.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text70.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text71 = New Stimulsoft.Report.Components.StiText()
        '
        'Text71
        '
        Me.Text71.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.72, 0.01, 0.32, 0.2)
        Me.Text71.Guid = "6c7d48b9c68c47b795d98bf3a08c154b"
        Me.Text71.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text71.Name = "Text71"
        AddHandler Me.Text71.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text71__GetValue)
        Me.Text71.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text71.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text71.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text71.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text71.Interaction = Nothing
        Me.Text71.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text71.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text71.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text71.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text73 = New Stimulsoft.Report.Components.StiText()
        '
        'Text73
        '
        Me.Text73.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.5, 0.01, 0.3, 0.2)
        Me.Text73.Guid = "ac6c2035c1d94e8bbaf0d106e0d0564d"
        Me.Text73.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text73.Name = "Text73"
        AddHandler Me.Text73.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text73__GetValue)
        Me.Text73.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text73.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text73.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text73.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text73.Interaction = Nothing
        Me.Text73.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text73.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text73.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text73.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text74 = New Stimulsoft.Report.Components.StiText()
        '
        'Text74
        '
        Me.Text74.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.8, 0.01, 0.3, 0.2)
        Me.Text74.Guid = "d6fad2c95c0b451099aa1cca8a7e671f"
        Me.Text74.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text74.Name = "Text74"
        AddHandler Me.Text74.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text74__GetValue)
        Me.Text74.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text74.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text74.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text74.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text74.Interaction = Nothing
        Me.Text74.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text74.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text74.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text74.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text75 = New Stimulsoft.Report.Components.StiText()
        '
        'Text75
        '
        Me.Text75.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.11, 0.01, 0.42, 0.2)
        Me.Text75.Guid = "bfd679ffb4b54e7fa220f1185291879c"
        Me.Text75.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text75.Name = "Text75"
        AddHandler Me.Text75.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text75__GetValue)
        Me.Text75.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text75.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text75.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text75.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text75.Interaction = Nothing
        Me.Text75.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text75.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text75.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text75.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text76 = New Stimulsoft.Report.Components.StiText()
        '
        'Text76
        '
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.54, 0.01, 0.33, 0.2)
        Me.Text76.Guid = "f7a49441e16246938caeaf37f9095240"
        Me.Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text76__GetValue)
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text76.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text77 = New Stimulsoft.Report.Components.StiText()
        '
        'Text77
        '
        Me.Text77.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.88, 0.01, 0.33, 0.2)
        Me.Text77.Guid = "c0119e4a06814c96bfe513de7af205ce"
        Me.Text77.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text77.Name = "Text77"
        AddHandler Me.Text77.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text77__GetValue)
        Me.Text77.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text77.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text77.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text77.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text77.Interaction = Nothing
        Me.Text77.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text77.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text77.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text77.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text78 = New Stimulsoft.Report.Components.StiText()
        '
        'Text78
        '
        Me.Text78.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.22, 0.01, 0.45, 0.2)
        Me.Text78.Guid = "0a312eca9c23425cbf3aee8a5cede46e"
        Me.Text78.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text78.Name = "Text78"
        AddHandler Me.Text78.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text78__GetValue)
        Me.Text78.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text78.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text78.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text78.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text78.Interaction = Nothing
        Me.Text78.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text78.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text78.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text78.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text79 = New Stimulsoft.Report.Components.StiText()
        '
        'Text79
        '
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.68, 0.01, 0.33, 0.2)
        Me.Text79.Guid = "940dda0aeece4938853af25c0ee6d09f"
        Me.Text79.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text79.Name = "Text79"
        AddHandler Me.Text79.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text79__GetValue)
        Me.Text79.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text79.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text79.Interaction = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text80 = New Stimulsoft.Report.Components.StiText()
        '
        'Text80
        '
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.02, 0.01, 0.46, 0.2)
        Me.Text80.Guid = "ec950b2cd0484c4dbfe8e7f876f87a55"
        Me.Text80.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text80__GetValue)
        Me.Text80.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text80.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text81 = New Stimulsoft.Report.Components.StiText()
        '
        'Text81
        '
        Me.Text81.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.49, 0.01, 0.35, 0.2)
        Me.Text81.Guid = "b64bb1843aca4aafb45fd1d57f856128"
        Me.Text81.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text81.Name = "Text81"
        AddHandler Me.Text81.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text81__GetValue)
        Me.Text81.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text81.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text81.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text81.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text81.Interaction = Nothing
        Me.Text81.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text81.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text81.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text81.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text82 = New Stimulsoft.Report.Components.StiText()
        '
        'Text82
        '
        Me.Text82.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.87, 0.01, 0.41, 0.2)
        Me.Text82.Guid = "9e29d74e38754b77a99676b32e10e812"
        Me.Text82.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text82.Name = "Text82"
        AddHandler Me.Text82.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text82__GetValue)
        Me.Text82.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text82.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text82.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text82.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text82.Interaction = Nothing
        Me.Text82.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text82.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text82.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text82.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text83 = New Stimulsoft.Report.Components.StiText()
        '
        'Text83
        '
        Me.Text83.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.3, 0!, 0.45, 0.2)
        Me.Text83.Guid = "f491c77f63b143709b226055c927ff57"
        Me.Text83.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text83.Name = "Text83"
        AddHandler Me.Text83.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text83__GetValue)
        Me.Text83.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text83.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text83.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text83.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text83.Interaction = Nothing
        Me.Text83.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text83.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text83.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text83.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text1 = New Stimulsoft.Report.Components.StiText()
        '
        'Text1
        '
        Me.Text1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.01, 0.54, 0.2)
        Me.Text1.Guid = "c6c663ae107247189df5c7f911258018"
        Me.Text1.Name = "Text1"
        AddHandler Me.Text1.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text1__GetValue)
        Me.Text1.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text1.Interaction = Nothing
        Me.Text1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text72 = New Stimulsoft.Report.Components.StiText()
        '
        'Text72
        '
        Me.Text72.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.06, 0.01, 0.43, 0.2)
        Me.Text72.Guid = "a3652a7159ed4291b45425be3b6a1607"
        Me.Text72.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text72.Name = "Text72"
        AddHandler Me.Text72.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text72__GetValue)
        Me.Text72.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text72.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text72.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text72.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text72.Interaction = Nothing
        Me.Text72.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text72.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text72.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text72.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text107 = New Stimulsoft.Report.Components.StiText()
        '
        'Text107
        '
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.38, 0.01, 0.23, 0.2)
        Me.Text107.Guid = "6474a084b21f4fc6923c83754bfce311"
        Me.Text107.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text107.Name = "Text107"
        AddHandler Me.Text107.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text107__GetValue)
        Me.Text107.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text107.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text107.Interaction = Nothing
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text108 = New Stimulsoft.Report.Components.StiText()
        '
        'Text108
        '
        Me.Text108.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.17, 0.01, 0.21, 0.2)
        Me.Text108.Guid = "72105a59b6df41fc872eb3dec70ea84a"
        Me.Text108.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text108.Name = "Text108"
        AddHandler Me.Text108.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text108__GetValue)
        Me.Text108.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text108.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text108.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text108.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text108.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text108.Interaction = Nothing
        Me.Text108.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text108.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text108.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text108.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text109 = New Stimulsoft.Report.Components.StiText()
        '
        'Text109
        '
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.98, 0.01, 0.2, 0.2)
        Me.Text109.Guid = "a87444c9be0e40baa7d782f90eb8c313"
        Me.Text109.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text109.Name = "Text109"
        AddHandler Me.Text109.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text109__GetValue)
        Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text109.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text110 = New Stimulsoft.Report.Components.StiText()
        '
        'Text110
        '
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.73, 0.01, 0.24, 0.2)
        Me.Text110.Guid = "5a677a6e7f6f4e2d9e6e5aa08669947a"
        Me.Text110.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text110.Name = "Text110"
        AddHandler Me.Text110.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text110__GetValue)
        Me.Text110.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text110.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text110.Interaction = Nothing
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text111 = New Stimulsoft.Report.Components.StiText()
        '
        'Text111
        '
        Me.Text111.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.47, 0.01, 0.25, 0.2)
        Me.Text111.Guid = "4c0cbfe18bb64aa7ab36d8e582424de5"
        Me.Text111.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text111.Name = "Text111"
        AddHandler Me.Text111.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text111__GetValue)
        Me.Text111.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text111.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text111.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text111.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text111.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text111.Interaction = Nothing
        Me.Text111.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text111.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text111.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text111.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.HorizontalLinePrimitive2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        '
        'HorizontalLinePrimitive2
        '
        Me.HorizontalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.03, 0!, 10.75, 0.01)
        Me.HorizontalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive2.Guid = "204c1d4c404b41758362896c0ff56414"
        Me.HorizontalLinePrimitive2.Name = "HorizontalLinePrimitive2"
        Me.HorizontalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive2.Interaction = Nothing
        Me.HorizontalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        Me.ReportSummary1 = New Stimulsoft.Report.Components.StiReportSummaryBand()
        '
        'ReportSummary1
        '
        Me.ReportSummary1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0!, 3.48, 11.1, 0.27)
        Me.ReportSummary1.Name = "ReportSummary1"
        Me.ReportSummary1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummary1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3 = New Stimulsoft.Report.Components.StiText()
        '
        'Text3
        '
        Me.Text3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.02, 1.12, 0.2)
        Me.Text3.Guid = "449c56cc30dd4fb582cd20b414c7518c"
        Me.Text3.Name = "Text3"
        AddHandler Me.Text3.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text3__GetValue)
        Me.Text3.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Text3.Interaction = Nothing
        Me.Text3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.Text22 = New Stimulsoft.Report.Components.StiText()
        '
        'Text22
        '
        Me.Text22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.58, 0.03, 0.27, 0.2)
        Me.Text22.Guid = "92e3821955774811b685cb23f31811b3"
        Me.Text22.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Center
        Me.Text22.Name = "Text22"
        AddHandler Me.Text22.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text22__GetValue)
        Me.Text22.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text22.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text22.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text22.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text22.Interaction = Nothing
        Me.Text22.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text22.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text22.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 0, ",", 3, True, False, " ")
        Me.Text22.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        Me.InitializeComponent4()
    End Sub
End Class
