Partial Public Class Anexa
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        CType(Me.ReportSummary1, Stimulsoft.Report.Components.StiContainer).Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        CType(Me.ReportSummary1, Stimulsoft.Report.Components.StiContainer).Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49 = New Stimulsoft.Report.Components.StiText()
        '
        'Text49
        '
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.16, 0.39, 1.51, 0.2)
        Me.Text49.Name = "Text49"
        AddHandler CType(Me.Text49, Stimulsoft.Report.Components.StiSimpleText).GetValue, AddressOf Me.Text49__GetValue
        Me.Text49.Type = Stimulsoft.Report.Components.StiSystemTextType.SystemVariables
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text49.Guid = Nothing
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Guid = Nothing
        Me.ReportSummary1.Interaction = Nothing
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0.0, 0.0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.StartPointPrimitive16.Interaction = Nothing
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.StartPointPrimitive17.Interaction = Nothing
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.StartPointPrimitive20.Interaction = Nothing
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.StartPointPrimitive21.Interaction = Nothing
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.StartPointPrimitive22.Interaction = Nothing
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.StartPointPrimitive23.Interaction = Nothing
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.StartPointPrimitive24.Interaction = Nothing
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.StartPointPrimitive25.Interaction = Nothing
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.58, 0.0, 0.0)
        Me.StartPointPrimitive26.Guid = "94da2660030f472a88420e805022bc37"
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.StartPointPrimitive26.Interaction = Nothing
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLine16
        '
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 5.08, 0.01, 0.23)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLine17
        '
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.49, 5.09, 0.01, 0.23)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLine21
        '
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.72, 5.08, 0.01, 0.24)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "0a9b14fa8cc34a99b732027a53553710"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLine23
        '
        Me.VerticalLine23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.71, 5.08, 0.01, 0.23)
        Me.VerticalLine23.Color = System.Drawing.Color.Black
        Me.VerticalLine23.Guid = "32cd19e6a9784504bc34e03a820de194"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLine25
        '
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.54, 5.09, 0.01, 0.24)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "abb7c1eef40a4c628180749c524010fb"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 5.09, 0.01, 0.22)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "2e5d6b4408ee4fca82ad599c4733ba21"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.72, 5.64, 0.01, 0.26)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.71, 5.64, 0.01, 0.25)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "5ad6dac20cc846b39a2fa3f52b1f8961"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.54, 5.63, 0.01, 0.27)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 5.63, 0.01, 0.27)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "be9f3af80a40422897e55aa1a36553b7"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.49, 5.63, 0.01, 0.27)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.25, 5.63, 0.01, 0.27)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.14, 5.62, 0.01, 0.27)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "cd52d2631fab4b02acba0e142a6e30d7"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.14, 5.08, 0.01, 0.23)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "cd065e8527ef474185f4721e110afa0c"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.53, 5.61, 0.01, 0.27)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "921165cc43ee466bb5cdd933fad20f77"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.53, 5.09, 0.01, 0.23)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "cc8093c6469c430191ecab359fc2865c"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 3.37, 0.0, 0.0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        Me.RectanglePrimitive1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        '
        'RectanglePrimitive1
        '
        Me.RectanglePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.69, 2.24, 4.33, 1.98)
        Me.RectanglePrimitive1.Color = System.Drawing.Color.Black
        Me.RectanglePrimitive1.Guid = "4f8d095e9303433dadf4d2fee82490fa"
        Me.RectanglePrimitive1.Name = "RectanglePrimitive1"
        Me.RectanglePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.7, 2.24, 0.01, 1.98)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "598236c3f6404ca0b4521705b87a77c3"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.71, 2.25, 0.01, 1.96)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "2a83002cbdd94396be40673e9017c1fc"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.2, 0.39)
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 100.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer)))
        Me.Anexa_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        '
        'Anexa_PrinterSettings
        '
        Me.PrinterSettings = Me.Anexa_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        '
        'Text46
        '
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        '
        'Text10
        '
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.ReportTitle1
        '
        'Text19
        '
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.ReportTitle1
        '
        'Text14
        '
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.ReportTitle1
        '
        'Text5
        '
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle1
        '
        'Text7
        '
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.ReportTitle1
        '
        'Text8
        '
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.ReportTitle1
        '
        'Text9
        '
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.ReportTitle1
        '
        'Text21
        '
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.ReportTitle1
        '
        'Text22
        '
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.ReportTitle1
        '
        'Text70
        '
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.ReportTitle1
        '
        'Text89
        '
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.ReportTitle1
        '
        'Text4
        '
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.ReportTitle1
        '
        'Text77
        '
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.ReportTitle1
        '
        'Text78
        '
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.ReportTitle1
        '
        'Text79
        '
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.ReportTitle1
        '
        'Text27
        '
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportTitle1
        '
        'Text29
        '
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.ReportTitle1
        '
        'Text30
        '
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.ReportTitle1
        '
        'Text23
        '
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.ReportTitle1
        '
        'Text90
        '
        Me.Text90.Page = Me.Page1
        Me.Text90.Parent = Me.ReportTitle1
        '
        'Text31
        '
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.ReportTitle1
        '
        'Text32
        '
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.ReportTitle1
        '
        'Text33
        '
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.ReportTitle1
        '
        'Text34
        '
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.ReportTitle1
        '
        'Text28
        '
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.ReportTitle1
        '
        'Text35
        '
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.ReportTitle1
        '
        'Text36
        '
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.ReportTitle1
        '
        'Text37
        '
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.ReportTitle1
        '
        'Text39
        '
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.ReportTitle1
        '
        'Text41
        '
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.ReportTitle1
        '
        'Text42
        '
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.ReportTitle1
        '
        'Text43
        '
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.ReportTitle1
        '
        'Text44
        '
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.ReportTitle1
        '
        'Text45
        '
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.ReportTitle1
        '
        'Text1
        '
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportTitle1
        '
        'Text47
        '
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        '
        'Text25
        '
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.ReportTitle1
        '
        'Text58
        '
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.ReportTitle1
        '
        'Text59
        '
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.ReportTitle1
        '
        'Text60
        '
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.ReportTitle1
        '
        'Text62
        '
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.ReportTitle1
        '
        'Text63
        '
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.ReportTitle1
        '
        'Text64
        '
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.ReportTitle1
        '
        'Text65
        '
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.ReportTitle1
        '
        'Text13
        '
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.ReportTitle1
        '
        'Text52
        '
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.ReportTitle1
        '
        'Text53
        '
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.ReportTitle1
        '
        'Text54
        '
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.ReportTitle1
        '
        'Text56
        '
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.ReportTitle1
        '
        'Text57
        '
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.ReportTitle1
        '
        'Text67
        '
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.ReportTitle1
        '
        'Text68
        '
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.ReportTitle1
        '
        'Text69
        '
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.ReportTitle1
        '
        'Text71
        '
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.ReportTitle1
        '
        'Text72
        '
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.ReportTitle1
        '
        'Text73
        '
        Me.Text73.Page = Me.Page1
        Me.Text73.Parent = Me.ReportTitle1
        '
        'Text74
        '
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.ReportTitle1
        '
        'Text75
        '
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.ReportTitle1
        '
        'StartPointPrimitive11
        '
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.ReportTitle1
        '
        'EndPointPrimitive11
        '
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive3
        '
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.ReportTitle1
        '
        'StartPointPrimitive12
        '
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.ReportTitle1
        '
        'EndPointPrimitive12
        '
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.ReportTitle1
        '
        'StartPointPrimitive13
        '
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.ReportTitle1
        '
        'EndPointPrimitive13
        '
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive4
        '
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive5
        '
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive6
        '
        Me.HorizontalLinePrimitive6.Page = Me.Page1
        Me.HorizontalLinePrimitive6.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive7
        '
        Me.HorizontalLinePrimitive7.Page = Me.Page1
        Me.HorizontalLinePrimitive7.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive8
        '
        Me.HorizontalLinePrimitive8.Page = Me.Page1
        Me.HorizontalLinePrimitive8.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive9
        '
        Me.HorizontalLinePrimitive9.Page = Me.Page1
        Me.HorizontalLinePrimitive9.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive10
        '
        Me.HorizontalLinePrimitive10.Page = Me.Page1
        Me.HorizontalLinePrimitive10.Parent = Me.ReportTitle1
        '
        'HorizontalLinePrimitive11
        '
        Me.HorizontalLinePrimitive11.Page = Me.Page1
        Me.HorizontalLinePrimitive11.Parent = Me.ReportTitle1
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
        'Text51
        '
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        '
        'Text55
        '
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.Page1
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        '
        'Text11
        '
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeaderBand1
        '
        'Text20
        '
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupHeaderBand1
        '
        'Text26
        '
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.GroupHeaderBand1
        '
        'Text15
        '
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeaderBand1
        '
        'Text2
        '
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.GroupHeaderBand1
        '
        'Text6
        '
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeaderBand1
        '
        'Text17
        '
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupHeaderBand1
        '
        'Text66
        '
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive45
        '
        Me.StartPointPrimitive45.Page = Me.Page1
        Me.StartPointPrimitive45.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive47
        '
        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive49
        '
        Me.StartPointPrimitive49.Page = Me.Page1
        Me.StartPointPrimitive49.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive2
        '
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive2
        '
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupHeaderBand1
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3.Page = Me.Page1
        Me.HorizontalLine3.Parent = Me.GroupHeaderBand1
        '
        'HorizontalLine8
        '
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive4
        '
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive4
        '
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.GroupHeaderBand1
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.GroupHeaderBand1
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.GroupHeaderBand1
        '
        'Data1
        '
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        '
        'Text18
        '
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        '
        'Text12
        '
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        '
        'Text61
        '
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Data1
        '
        'Text38
        '
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Data1
        '
        'Text40
        '
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.Data1
        '
        'Text3
        '
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.Data1
        '
        'Text24
        '
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Data1
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Data1
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.Data1
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.Data1
        '
        'EndPointPrimitive45
        '
        Me.EndPointPrimitive45.Page = Me.Page1
        Me.EndPointPrimitive45.Parent = Me.Data1
        '
        'EndPointPrimitive46
        '
        Me.EndPointPrimitive46.Page = Me.Page1
        Me.EndPointPrimitive46.Parent = Me.Data1
        '
        'EndPointPrimitive47
        '
        Me.EndPointPrimitive47.Page = Me.Page1
        Me.EndPointPrimitive47.Parent = Me.Data1
        '
        'EndPointPrimitive48
        '
        Me.EndPointPrimitive48.Page = Me.Page1
        Me.EndPointPrimitive48.Parent = Me.Data1
        '
        'EndPointPrimitive49
        '
        Me.EndPointPrimitive49.Page = Me.Page1
        Me.EndPointPrimitive49.Parent = Me.Data1
        '
        'EndPointPrimitive50
        '
        Me.EndPointPrimitive50.Page = Me.Page1
        Me.EndPointPrimitive50.Parent = Me.Data1
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.Data1
        '
        'EndPointPrimitive9
        '
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.Data1
        '
        'EndPointPrimitive10
        '
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.Data1
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Data1
        '
        'EndPointPrimitive6
        '
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.Data1
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.Data1
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.Data1
        '
        'StartPointPrimitive9
        '
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.Data1
        '
        'EndPointPrimitive1
        '
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.Data1
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.Data1
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.Data1
        '
        'StartPointPrimitive10
        '
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.Data1
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Data1
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.Data1
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.Data1
        '
        'StartPointPrimitive1
        '
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.Data1
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.Data1
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Page = Me.Page1
        Me.GroupFooterBand1.Parent = Me.Page1
        '
        'Text16
        '
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupFooterBand1
        '
        'Text48
        '
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.GroupFooterBand1
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Page = Me.Page1
        Me.ReportSummary1.Parent = Me.Page1
        '
        'Text49
        '
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.ReportSummary1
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
        'VerticalLine25
        '
        Me.VerticalLine25.Page = Me.Page1
        Me.VerticalLine25.Parent = Me.Page1
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17.Page = Me.Page1
        Me.VerticalLinePrimitive17.Parent = Me.Page1
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1
        '
        'RectanglePrimitive1
        '
        Me.RectanglePrimitive1.Page = Me.Page1
        Me.RectanglePrimitive1.Parent = Me.Page1
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12.Page = Me.Page1
        Me.VerticalLinePrimitive12.Parent = Me.Page1
        '
        'AnexaWordsToEnd_
        '
        AddHandler Me.EndRender, AddressOf Me.AnexaWordsToEnd__EndRender
        '
        'ReportTitle1
        '
        Me.ReportTitle1.Components.Clear()
        Me.ReportTitle1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text46, Me.Text10, Me.Text19, Me.Text14, Me.Text5, Me.Text7, Me.Text8, Me.Text9, Me.Text21, Me.Text22, Me.Text70, Me.Text89, Me.Text4, Me.Text77, Me.Text78, Me.Text79, Me.Text27, Me.Text29, Me.Text30, Me.Text23, Me.Text90, Me.Text31, Me.Text32, Me.Text33, Me.Text34, Me.Text28, Me.Text35, Me.Text36, Me.Text37, Me.Text39, Me.Text41, Me.Text42, Me.Text43, Me.Text44, Me.Text45, Me.Text1, Me.Text47, Me.Text25, Me.Text58, Me.Text59, Me.Text60, Me.Text62, Me.Text63, Me.Text64, Me.Text65, Me.Text13, Me.Text52, Me.Text53, Me.Text54, Me.Text56, Me.Text57, Me.Text67, Me.Text68, Me.Text69, Me.Text71, Me.Text72, Me.Text73, Me.Text74, Me.Text75, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.HorizontalLinePrimitive3, Me.StartPointPrimitive12, Me.EndPointPrimitive12, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.HorizontalLinePrimitive4, Me.HorizontalLinePrimitive5, Me.HorizontalLinePrimitive6, Me.HorizontalLinePrimitive7, Me.HorizontalLinePrimitive8, Me.HorizontalLinePrimitive9, Me.HorizontalLinePrimitive10, Me.HorizontalLinePrimitive11})
        '
        'PageFooter1
        '
        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text51})
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Components.Clear()
        Me.GroupHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text20, Me.Text26, Me.Text15, Me.Text2, Me.Text6, Me.Text17, Me.Text66, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive45, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.StartPointPrimitive49, Me.EndPointPrimitive21, Me.StartPointPrimitive2, Me.StartPointPrimitive18, Me.EndPointPrimitive25, Me.EndPointPrimitive2, Me.EndPointPrimitive16, Me.HorizontalLine3, Me.HorizontalLine8, Me.StartPointPrimitive4, Me.EndPointPrimitive4, Me.StartPointPrimitive8, Me.EndPointPrimitive8})
        '
        'Data1
        '
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text12, Me.Text61, Me.Text38, Me.Text40, Me.Text3, Me.Text24, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.EndPointPrimitive3, Me.EndPointPrimitive9, Me.EndPointPrimitive10, Me.EndPointPrimitive19, Me.EndPointPrimitive6, Me.EndPointPrimitive5, Me.StartPointPrimitive3, Me.StartPointPrimitive9, Me.EndPointPrimitive1, Me.EndPointPrimitive7, Me.StartPointPrimitive5, Me.StartPointPrimitive10, Me.StartPointPrimitive28, Me.StartPointPrimitive6, Me.HorizontalLinePrimitive1, Me.StartPointPrimitive1, Me.StartPointPrimitive7})
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Components.Clear()
        Me.GroupFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text16, Me.Text48})
        '
        'ReportSummary1
        '
        Me.ReportSummary1.Components.Clear()
        Me.ReportSummary1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text49})
        '
        'Page1
        '
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.ReportTitle1, Me.PageFooter1, Me.Text55, Me.GroupHeaderBand1, Me.Data1, Me.GroupFooterBand1, Me.ReportSummary1, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine16, Me.VerticalLine17, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine25, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive10, Me.VerticalLinePrimitive17, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive8, Me.EndPointPrimitive28, Me.RectanglePrimitive1, Me.VerticalLinePrimitive11, Me.VerticalLinePrimitive12})
        '
        'Pages
        '
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        '
        'wBC
        '
        Me.wBC.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DENUMIRE", "DENUMIRE", "DENUMIRE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_TVA_I", "P_TVA_I", "P_TVA_I", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("GRP", "GRP", "GRP", GetType(Short))})
        Me.DataSources.Add(Me.wBC)
        '
        'wDE
        '
        Me.wDE.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUMAR", "NUMAR", "NUMAR", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("CIF", "CIF", "CIF", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BANCA", "BANCA", "BANCA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT", "CONT", "CONT", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ADRESA", "ADRESA", "ADRESA", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_FACT", "NR_FACT", "NR_FACT", GetType(Long)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_FACT", "DATA_FACT", "DATA_FACT", GetType(Date)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_REGCM", "NR_REGCM", "NR_REGCM", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("LOCALITATE", "LOCALITATE", "LOCALITATE", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("JUDET", "JUDET", "JUDET", GetType(String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TOTF", "TOTF", "TOTF", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TOTFFT", "TOTFFT", "TOTFFT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TMATFT", "TMATFT", "TMATFT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TMATTVA", "TMATTVA", "TMATTVA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TMANFT", "TMANFT", "TMANFT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TMANTVA", "TMANTVA", "TMANTVA", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PROCMANOP", "PROCMANOP", "PROCMANOP", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PROCBE", "PROCBE", "PROCBE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PROCCI", "PROCCI", "PROCCI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PROCCAM", "PROCCAM", "PROCCAM", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TOT1", "TOT1", "TOT1", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("SCAM", "SCAM", "SCAM", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CD", "CD", "CD", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CI", "CI", "CI", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BE", "BE", "BE", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TFT", "TFT", "TFT", GetType(Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TVA", "TVA", "TVA", GetType(Decimal))})
        Me.DataSources.Add(Me.wDE)
    End Sub

End Class
