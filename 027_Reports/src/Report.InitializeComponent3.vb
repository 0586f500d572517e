Imports Stimulsoft.Base
Imports Stimulsoft.Base.Design
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Preview
Imports Stimulsoft.Report.Print

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'Text134
        '
        AddHandler Me.Text134.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text134__GetValue)
        Me.Text134.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text134.VertAlignment = Stimulsoft.Base.Drawing.StiVertAlignment.Center
        Me.Text134.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text134.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text134.Interaction = Nothing
        Me.Text134.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text134.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text134.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text134.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text9
        '
        Me.Text9 = New Stimulsoft.Report.Components.StiText
        Me.Text9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.91, 0.0, 0.64, 0.2)
        Me.Text9.Guid = "0a78c8d6f65f485f9a703eb2b1fbaba0"
        Me.Text9.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text9.Name = "Text9"
        AddHandler Me.Text9.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text9__GetValue)
        Me.Text9.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text9.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text9.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Interaction = Nothing
        Me.Text9.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text9.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text9.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text9.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text5
        '
        Me.Text5 = New Stimulsoft.Report.Components.StiText
        Me.Text5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.28, 0.21, 0.58, 0.2)
        Me.Text5.Guid = "84e25fed9d8a464d84707a2df41fe1e7"
        Me.Text5.Name = "Text5"
        AddHandler Me.Text5.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text5__GetValue)
        Me.Text5.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text5.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text5.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Interaction = Nothing
        Me.Text5.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text5.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text5.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text10
        '
        Me.Text10 = New Stimulsoft.Report.Components.StiText
        Me.Text10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.89, 0.21, 0.67, 0.2)
        Me.Text10.Guid = "efb73056d4704de084f82708603f6940"
        Me.Text10.Name = "Text10"
        AddHandler Me.Text10.GetValue, New Stimulsoft.Report.Events.StiGetValueEventHandler(AddressOf Me.Text10__GetValue)
        Me.Text10.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text10.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text10.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Interaction = Nothing
        Me.Text10.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text10.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text10.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0.0, 0.0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive26.Guid = "94da2660030f472a88420e805022bc37"
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.16, 0.01, 0.46)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.48, 1.17, 0.01, 0.22)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56, 1.17, 0.01, 0.45)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "0a9b14fa8cc34a99b732027a53553710"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine23
        '
        Me.VerticalLine23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16, 1.16, 0.01, 0.23)
        Me.VerticalLine23.Color = System.Drawing.Color.Black
        Me.VerticalLine23.Guid = "32cd19e6a9784504bc34e03a820de194"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine25
        '
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.39, 1.16, 0.01, 0.23)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "abb7c1eef40a4c628180749c524010fb"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76, 1.16, 0.01, 0.23)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "084203bb40354c2eaa847ee3f297da27"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.99, 1.16, 0.01, 0.23)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.56, 1.88, 0.01, 0.48)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.16, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "550fe8ca75d648f09467de4fe84ec532"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.76, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.39, 1.92, 0.01, 0.44)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 1.17, 0.01, 0.22)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "ef14d85ad610402cac875710c8ab79a6"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.98, 1.92, 0.01, 0.43)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "be9f3af80a40422897e55aa1a36553b7"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "b7ad7cfb5ff14eb793d7c7658a6fe39c"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2, 1.17, 0.01, 0.22)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "c9fa76fea2e44b60a9beeb16b5548977"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.2, 1.92, 0.01, 0.43)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "020b6bc902af4e109a5324874fd2bd27"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 1.16, 0.01, 0.23)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "ea079fd2d320436bac86e90cd92c6f43"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive22
        '
        Me.VerticalLinePrimitive22 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.81, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive22.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive22.Guid = "870187fd8ff045ddb0b9cbf460253667"
        Me.VerticalLinePrimitive22.Name = "VerticalLinePrimitive22"
        Me.VerticalLinePrimitive22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive22.Interaction = Nothing
        Me.VerticalLinePrimitive22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.1, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive23.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive23.Guid = "48b6d5ea7ecd49a3944ab544a822ebfb"
        Me.VerticalLinePrimitive23.Name = "VerticalLinePrimitive23"
        Me.VerticalLinePrimitive23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive23.Interaction = Nothing
        Me.VerticalLinePrimitive23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive30
        '
        Me.VerticalLinePrimitive30 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25, 1.39, 0.01, 0.23)
        Me.VerticalLinePrimitive30.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive30.Guid = "c26f784821f342c2bfeb603ae9f8a3a3"
        Me.VerticalLinePrimitive30.Name = "VerticalLinePrimitive30"
        Me.VerticalLinePrimitive30.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive30.Interaction = Nothing
        Me.VerticalLinePrimitive30.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive31
        '
        Me.VerticalLinePrimitive31 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 1.39, 0.01, 0.23)
        Me.VerticalLinePrimitive31.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive31.Guid = "3e270291fde848258f36e37c5655e1eb"
        Me.VerticalLinePrimitive31.Name = "VerticalLinePrimitive31"
        Me.VerticalLinePrimitive31.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive31.Interaction = Nothing
        Me.VerticalLinePrimitive31.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive34
        '
        Me.VerticalLinePrimitive34 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.94, 0.01, 0.42)
        Me.VerticalLinePrimitive34.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive34.Guid = "b5e0acd593314680aba80781ae8d21d6"
        Me.VerticalLinePrimitive34.Name = "VerticalLinePrimitive34"
        Me.VerticalLinePrimitive34.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive34.Interaction = Nothing
        Me.VerticalLinePrimitive34.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42, 1.16, 0.01, 0.23)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "7a297a3ac779452ba899f727e59a529c"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.04, 1.16, 0.01, 0.23)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "a895103f472e4a24a36eedb49aa1ac02"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.73, 1.16, 0.01, 0.23)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "49fc63f2015342e39c38fecd48198ec8"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.41, 1.16, 0.01, 0.22)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "060cb336b8c44972ba465e033968788e"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.1, 1.16, 0.01, 0.23)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "ac9d3db2c2934da79c835ee40984b8c6"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive16.Guid = "f96ef27de3dd4fa1a7835f86f8b09de8"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.04, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive19.Guid = "178efe53dfaa4e19a6b7805644523f07"
        Me.VerticalLinePrimitive19.Name = "VerticalLinePrimitive19"
        Me.VerticalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive19.Interaction = Nothing
        Me.VerticalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive20
        '
        Me.VerticalLinePrimitive20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.73, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive20.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive20.Guid = "15d26315e6be4d628029309c45a2daf9"
        Me.VerticalLinePrimitive20.Name = "VerticalLinePrimitive20"
        Me.VerticalLinePrimitive20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive20.Interaction = Nothing
        Me.VerticalLinePrimitive20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive21
        '
        Me.VerticalLinePrimitive21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.41, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive21.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive21.Guid = "fb565358d70548158b1bae18631d145a"
        Me.VerticalLinePrimitive21.Name = "VerticalLinePrimitive21"
        Me.VerticalLinePrimitive21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive21.Interaction = Nothing
        Me.VerticalLinePrimitive21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25, 2.15, 0.01, 0.21)
        Me.VerticalLinePrimitive26.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive26.Guid = "77a09ac01517466f82bd40020ff65054"
        Me.VerticalLinePrimitive26.Name = "VerticalLinePrimitive26"
        Me.VerticalLinePrimitive26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive26.Interaction = Nothing
        Me.VerticalLinePrimitive26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive27
        '
        Me.VerticalLinePrimitive27 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 2.15, 0.01, 0.2)
        Me.VerticalLinePrimitive27.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive27.Guid = "0f1af05cf52649cd87e32b18eca8afbb"
        Me.VerticalLinePrimitive27.Name = "VerticalLinePrimitive27"
        Me.VerticalLinePrimitive27.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive27.Interaction = Nothing
        Me.VerticalLinePrimitive27.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.76, 1.16, 0.01, 0.46)
        Me.VerticalLinePrimitive24.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive24.Guid = "37f0b6d4bad94f1ab76db22a399e6a5d"
        Me.VerticalLinePrimitive24.Name = "VerticalLinePrimitive24"
        Me.VerticalLinePrimitive24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive24.Interaction = Nothing
        Me.VerticalLinePrimitive24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.76, 1.93, 0.01, 0.43)
        Me.VerticalLinePrimitive25.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive25.Guid = "33ed4b78383f441b84ac058ff2287c86"
        Me.VerticalLinePrimitive25.Name = "VerticalLinePrimitive25"
        Me.VerticalLinePrimitive25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive25.Interaction = Nothing
        Me.VerticalLinePrimitive25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.2, 0.39, 0.09, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        '
        'Report
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Report_EndRender)
        Me.PrinterSettings = Me.Report_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.ReportTitle1
        Me.Text92.Page = Me.Page1
        Me.Text92.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.PageHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.PageHeader1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.PageHeader1
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.PageHeader1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.PageHeader1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.PageHeader1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.PageHeader1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.PageHeader1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.PageHeader1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.PageHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.PageHeader1
        Me.Text108.Page = Me.Page1
        Me.Text108.Parent = Me.PageHeader1
        Me.Text109.Page = Me.Page1
        Me.Text109.Parent = Me.PageHeader1
        Me.Text110.Page = Me.Page1
        Me.Text110.Parent = Me.PageHeader1
        Me.Text111.Page = Me.Page1
        Me.Text111.Parent = Me.PageHeader1
        Me.Text112.Page = Me.Page1
        Me.Text112.Parent = Me.PageHeader1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.PageHeader1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.PageHeader1
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.PageHeader1
        Me.StartPointPrimitive45.Page = Me.Page1
        Me.StartPointPrimitive45.Parent = Me.PageHeader1
        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.PageHeader1
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.PageHeader1
        Me.StartPointPrimitive49.Page = Me.Page1
        Me.StartPointPrimitive49.Parent = Me.PageHeader1
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.PageHeader1
        Me.HorizontalLine15.Page = Me.Page1
        Me.HorizontalLine15.Parent = Me.PageHeader1
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.PageHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.PageHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.PageHeader1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.PageHeader1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.PageHeader1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.PageHeader1
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.PageHeader1
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.PageHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.PageHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.PageHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.PageHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.PageHeader1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.PageHeader1
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.PageHeader1
        Me.StartPointPrimitive42.Page = Me.Page1
        Me.StartPointPrimitive42.Parent = Me.PageHeader1
        Me.EndPointPrimitive39.Page = Me.Page1
        Me.EndPointPrimitive39.Parent = Me.PageHeader1
        Me.StartPointPrimitive43.Page = Me.Page1
        Me.StartPointPrimitive43.Parent = Me.PageHeader1
        Me.EndPointPrimitive40.Page = Me.Page1
        Me.EndPointPrimitive40.Parent = Me.PageHeader1
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.PageHeader1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.PageHeader1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.PageHeader1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.PageHeader1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.PageHeader1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.PageHeader1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.PageHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeader1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.PageHeader1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.PageHeader1
        Me.StartPointPrimitive35.Page = Me.Page1
        Me.StartPointPrimitive35.Parent = Me.PageHeader1
        Me.EndPointPrimitive31.Page = Me.Page1
        Me.EndPointPrimitive31.Parent = Me.PageHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Data1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.Data1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.Data1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.Data1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Data1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.Data1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Data1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.Data1
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.Data1
        Me.Text103.Page = Me.Page1
        Me.Text103.Parent = Me.Data1
        Me.Text104.Page = Me.Page1
        Me.Text104.Parent = Me.Data1
        Me.Text105.Page = Me.Page1
        Me.Text105.Parent = Me.Data1
        Me.Text106.Page = Me.Page1
        Me.Text106.Parent = Me.Data1
        Me.Text107.Page = Me.Page1
        Me.Text107.Parent = Me.Data1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.Data1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.Data1
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Data1
        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.Data1
        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.Data1
        Me.EndPointPrimitive45.Page = Me.Page1
        Me.EndPointPrimitive45.Parent = Me.Data1
        Me.EndPointPrimitive46.Page = Me.Page1
        Me.EndPointPrimitive46.Parent = Me.Data1
        Me.EndPointPrimitive47.Page = Me.Page1
        Me.EndPointPrimitive47.Parent = Me.Data1
        Me.EndPointPrimitive48.Page = Me.Page1
        Me.EndPointPrimitive48.Parent = Me.Data1
        Me.EndPointPrimitive49.Page = Me.Page1
        Me.EndPointPrimitive49.Parent = Me.Data1
        Me.EndPointPrimitive50.Page = Me.Page1
        Me.EndPointPrimitive50.Parent = Me.Data1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.Data1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.Data1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.Data1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.Data1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Data1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.Data1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.Data1
        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.Data1
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.Data1
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.Data1
        Me.EndPointPrimitive43.Page = Me.Page1
        Me.EndPointPrimitive43.Parent = Me.Data1
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Data1
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.Data1
        Me.EndPointPrimitive22.Page = Me.Page1
        Me.EndPointPrimitive22.Parent = Me.Data1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.Data1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Data1
        Me.HorizontalLinePrimitive6.Page = Me.Page1
        Me.HorizontalLinePrimitive6.Parent = Me.Data1
        Me.StartPointPrimitive38.Page = Me.Page1
        Me.StartPointPrimitive38.Parent = Me.Data1
        Me.EndPointPrimitive33.Page = Me.Page1
        Me.EndPointPrimitive33.Parent = Me.Data1
        Me.StartPointPrimitive39.Page = Me.Page1
        Me.StartPointPrimitive39.Parent = Me.Data1
        Me.EndPointPrimitive34.Page = Me.Page1
        Me.EndPointPrimitive34.Parent = Me.Data1
        Me.EndPointPrimitive32.Page = Me.Page1
        Me.EndPointPrimitive32.Parent = Me.Data1
        Me.StartPointPrimitive48.Page = Me.Page1
        Me.StartPointPrimitive48.Parent = Me.Data1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.Data1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.Data1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.Data1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.Data1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Data1
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.Data1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.Data1
        Me.StartPointPrimitive33.Page = Me.Page1
        Me.StartPointPrimitive33.Parent = Me.Data1
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.Data1
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.Data1
        Me.StartPointPrimitive31.Page = Me.Page1
        Me.StartPointPrimitive31.Parent = Me.Data1
        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.Data1
        Me.StartPointPrimitive34.Page = Me.Page1
        Me.StartPointPrimitive34.Parent = Me.Data1
        Me.StartPointPrimitive37.Page = Me.Page1
        Me.StartPointPrimitive37.Parent = Me.Data1
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportSummary1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.ReportSummary1
        Me.Text123.Page = Me.Page1
        Me.Text123.Parent = Me.ReportSummary1
        Me.Text124.Page = Me.Page1
        Me.Text124.Parent = Me.ReportSummary1
        Me.Text125.Page = Me.Page1
        Me.Text125.Parent = Me.ReportSummary1
        Me.Text126.Page = Me.Page1
        Me.Text126.Parent = Me.ReportSummary1
        Me.Text127.Page = Me.Page1
        Me.Text127.Parent = Me.ReportSummary1
        Me.Text128.Page = Me.Page1
        Me.Text128.Parent = Me.ReportSummary1
        Me.Text129.Page = Me.Page1
        Me.Text129.Parent = Me.ReportSummary1
        Me.Text130.Page = Me.Page1
        Me.Text130.Parent = Me.ReportSummary1
        Me.Text131.Page = Me.Page1
        Me.Text131.Parent = Me.ReportSummary1
        Me.Text132.Page = Me.Page1
        Me.Text132.Parent = Me.ReportSummary1
        Me.Text133.Page = Me.Page1
        Me.Text133.Parent = Me.ReportSummary1
        Me.Text134.Page = Me.Page1
        Me.Text134.Parent = Me.ReportSummary1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.ReportSummary1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportSummary1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.ReportSummary1
        Me.StartPointPrimitive36.Page = Me.Page1
        Me.StartPointPrimitive36.Parent = Me.Page1
        Me.StartPointPrimitive16.Page = Me.Page1
        Me.StartPointPrimitive16.Parent = Me.Page1
        Me.StartPointPrimitive17.Page = Me.Page1
        Me.StartPointPrimitive17.Parent = Me.Page1
        Me.StartPointPrimitive20.Page = Me.Page1
        Me.StartPointPrimitive20.Parent = Me.Page1
        Me.StartPointPrimitive21.Page = Me.Page1
        Me.StartPointPrimitive21.Parent = Me.Page1
        Me.StartPointPrimitive22.Page = Me.Page1
        Me.StartPointPrimitive22.Parent = Me.Page1
        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Page1
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Page1
        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Page1
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Page1
        Me.VerticalLine16.Page = Me.Page1
        Me.VerticalLine16.Parent = Me.Page1
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        Me.VerticalLine21.Page = Me.Page1
        Me.VerticalLine21.Parent = Me.Page1
        Me.VerticalLine23.Page = Me.Page1
        Me.VerticalLine23.Parent = Me.Page1
        Me.VerticalLine25.Page = Me.Page1
        Me.VerticalLine25.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive17.Page = Me.Page1
        Me.VerticalLinePrimitive17.Parent = Me.Page1
        Me.VerticalLinePrimitive18.Page = Me.Page1
        Me.VerticalLinePrimitive18.Parent = Me.Page1
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        Me.VerticalLinePrimitive22.Page = Me.Page1
        Me.VerticalLinePrimitive22.Parent = Me.Page1
        Me.VerticalLinePrimitive23.Page = Me.Page1
        Me.VerticalLinePrimitive23.Parent = Me.Page1
        Me.VerticalLinePrimitive30.Page = Me.Page1
        Me.VerticalLinePrimitive30.Parent = Me.Page1
        Me.VerticalLinePrimitive31.Page = Me.Page1
        Me.VerticalLinePrimitive31.Parent = Me.Page1
        Me.VerticalLinePrimitive34.Page = Me.Page1
        Me.VerticalLinePrimitive34.Parent = Me.Page1
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        Me.VerticalLinePrimitive13.Page = Me.Page1
        Me.VerticalLinePrimitive13.Parent = Me.Page1
        Me.VerticalLinePrimitive14.Page = Me.Page1
        Me.VerticalLinePrimitive14.Parent = Me.Page1
        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1
        Me.VerticalLinePrimitive16.Page = Me.Page1
        Me.VerticalLinePrimitive16.Parent = Me.Page1
        Me.VerticalLinePrimitive19.Page = Me.Page1
        Me.VerticalLinePrimitive19.Parent = Me.Page1
        Me.VerticalLinePrimitive20.Page = Me.Page1
        Me.VerticalLinePrimitive20.Parent = Me.Page1
        Me.VerticalLinePrimitive21.Page = Me.Page1
        Me.VerticalLinePrimitive21.Parent = Me.Page1
        Me.VerticalLinePrimitive26.Page = Me.Page1
        Me.VerticalLinePrimitive26.Parent = Me.Page1
        Me.VerticalLinePrimitive27.Page = Me.Page1
        Me.VerticalLinePrimitive27.Parent = Me.Page1
        Me.VerticalLinePrimitive24.Page = Me.Page1
        Me.VerticalLinePrimitive24.Parent = Me.Page1
        Me.VerticalLinePrimitive25.Page = Me.Page1
        Me.VerticalLinePrimitive25.Parent = Me.Page1
        '
        'Data1
        '
        AddHandler Me.Data1.BeginRender, New System.EventHandler(AddressOf Me.Data1__BeginRender)
        AddHandler Me.Data1.EndRender, New System.EventHandler(AddressOf Me.Data1__EndRender)
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.Data1__Rendering)
        '
        'ReportWordsToEnd__Events
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.ReportWordsToEnd__EndRender)
        Me.AggregateFunctions = New Object() {Text22_Sum, Text123_Sum, Text124_Sum, Text125_Sum, Text126_Sum, Text127_Sum, Text128_Sum, Text129_Sum, Text130_Sum, Text131_Sum, Text132_Sum, Text133_Sum, Text134_Sum, Text9_Sum}
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text7, Me.Text46, Me.Text23, Me.Text92})
        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        '
        'PageHeader1
        '
        Me.PageHeader1.Components.Clear()
        Me.PageHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text20, Me.Text40, Me.Text41, Me.Text48, Me.Text38, Me.Text24, Me.Text27, Me.Text29, Me.Text33, Me.Text36, Me.Text37, Me.Text108, Me.Text109, Me.Text110, Me.Text111, Me.Text112, Me.Text1, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive45, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.StartPointPrimitive49, Me.EndPointPrimitive25, Me.HorizontalLine15, Me.EndPointPrimitive21, Me.StartPointPrimitive1, Me.EndPointPrimitive1, Me.StartPointPrimitive2, Me.EndPointPrimitive2, Me.StartPointPrimitive18, Me.EndPointPrimitive16, Me.HorizontalLine8, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.HorizontalLinePrimitive2, Me.StartPointPrimitive42, Me.EndPointPrimitive39, Me.StartPointPrimitive43, Me.EndPointPrimitive40, Me.HorizontalLinePrimitive3, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive14, Me.EndPointPrimitive14, Me.StartPointPrimitive15, Me.EndPointPrimitive15, Me.StartPointPrimitive35, Me.EndPointPrimitive31})
        '
        'Data1
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text12, Me.Text61, Me.Text4, Me.Text6, Me.Text13, Me.Text16, Me.Text14, Me.Text17, Me.Text43, Me.Text89, Me.Text103, Me.Text104, Me.Text105, Me.Text106, Me.Text107, Me.Text2, Me.Text8, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.EndPointPrimitive3, Me.EndPointPrimitive5, Me.EndPointPrimitive9, Me.EndPointPrimitive10, Me.EndPointPrimitive19, Me.EndPointPrimitive20, Me.EndPointPrimitive7, Me.EndPointPrimitive29, Me.EndPointPrimitive30, Me.HorizontalLinePrimitive4, Me.EndPointPrimitive43, Me.EndPointPrimitive28, Me.EndPointPrimitive18, Me.EndPointPrimitive22, Me.EndPointPrimitive24, Me.EndPointPrimitive26, Me.HorizontalLinePrimitive6, Me.StartPointPrimitive38, Me.EndPointPrimitive33, Me.StartPointPrimitive39, Me.EndPointPrimitive34, Me.EndPointPrimitive32, Me.StartPointPrimitive48, Me.StartPointPrimitive3, Me.StartPointPrimitive5, Me.StartPointPrimitive9, Me.StartPointPrimitive10, Me.StartPointPrimitive28, Me.StartPointPrimitive29, Me.StartPointPrimitive7, Me.StartPointPrimitive33, Me.StartPointPrimitive19, Me.StartPointPrimitive30, Me.StartPointPrimitive31, Me.StartPointPrimitive32, Me.StartPointPrimitive34, Me.StartPointPrimitive37})
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text3, Me.Text22, Me.Text123, Me.Text124, Me.Text125, Me.Text126, Me.Text127, Me.Text128, Me.Text129, Me.Text130, Me.Text131, Me.Text132, Me.Text133, Me.Text134, Me.Text9, Me.Text5, Me.Text10})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.PageHeader1, Me.Data1, Me.ReportSummary1, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine25, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive17, Me.VerticalLinePrimitive18, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive8, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive22, Me.VerticalLinePrimitive23, Me.VerticalLinePrimitive30, Me.VerticalLinePrimitive31, Me.VerticalLinePrimitive34, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive12, Me.VerticalLinePrimitive13, Me.VerticalLinePrimitive14, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive16, Me.VerticalLinePrimitive19, Me.VerticalLinePrimitive20, Me.VerticalLinePrimitive21, Me.VerticalLinePrimitive26, Me.VerticalLinePrimitive27, Me.VerticalLinePrimitive24, Me.VerticalLinePrimitive25})
        '
        'Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CIF", "CIF", "CIF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SOLD", "SOLD", "SOLD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CF", "ID_CF", "ID_CF", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("R1", "R1", "R1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R2", "R2", "R2", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R3", "R3", "R3", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R4", "R4", "R4", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R5", "R5", "R5", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R6", "R6", "R6", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R7", "R7", "R7", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("D1", "D1", "D1", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D2", "D2", "D2", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D3", "D3", "D3", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D4", "D4", "D4", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D5", "D5", "D5", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D6", "D6", "D6", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D7", "D7", "D7", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("R8", "R8", "R8", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R9", "R9", "R9", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R10", "R10", "R10", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R11", "R11", "R11", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("R12", "R12", "R12", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("D8", "D8", "D8", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D9", "D9", "D9", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D10", "D10", "D10", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D11", "D11", "D11", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("D12", "D12", "D12", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("RESTANTA", "RESTANTA", "RESTANTA", GetType(Decimal))})
        Me.DataSources.Add(Me.wtbl)
    End Sub
End Class
