Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent5()
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.73, 1.16, 0.9, 0.01)
        Me.HorizontalLine6.Color = System.Drawing.Color.Black
        Me.HorizontalLine6.Guid = "811addf00cb1435aab67e1fd9c1bf8c8"
        Me.HorizontalLine6.Name = "HorizontalLine6"
        Me.HorizontalLine6.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine6.Interaction = Nothing
        Me.HorizontalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine7
        '
        Me.HorizontalLine7 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.92, 1.36, 1.7, 0.01)
        Me.HorizontalLine7.Color = System.Drawing.Color.Black
        Me.HorizontalLine7.Guid = "3ce700a6029b4396b2d022b942499ef3"
        Me.HorizontalLine7.Name = "HorizontalLine7"
        Me.HorizontalLine7.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine7.Interaction = Nothing
        Me.HorizontalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine9
        '
        Me.HorizontalLine9 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.5, 1.36, 0.78, 0.01)
        Me.HorizontalLine9.Color = System.Drawing.Color.Black
        Me.HorizontalLine9.Guid = "d66597a9e5ec483e92f37fda35a9cf9e"
        Me.HorizontalLine9.Name = "HorizontalLine9"
        Me.HorizontalLine9.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine9.Interaction = Nothing
        Me.HorizontalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine10
        '
        Me.HorizontalLine10 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.3, 0.96, 1.19, 0.01)
        Me.HorizontalLine10.Color = System.Drawing.Color.Black
        Me.HorizontalLine10.Guid = "30295b94ce0648d1951c192ef052cf2a"
        Me.HorizontalLine10.Name = "HorizontalLine10"
        Me.HorizontalLine10.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine10.Interaction = Nothing
        Me.HorizontalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine11
        '
        Me.HorizontalLine11 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.19, 0.96, 0.84, 0.01)
        Me.HorizontalLine11.Color = System.Drawing.Color.Black
        Me.HorizontalLine11.Guid = "c3fd06bb608749fc98363a5c53b52016"
        Me.HorizontalLine11.Name = "HorizontalLine11"
        Me.HorizontalLine11.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine11.Interaction = Nothing
        Me.HorizontalLine11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine2
        '
        Me.HorizontalLine2 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.01, 7.39, 0.01)
        Me.HorizontalLine2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLine2.Guid = "0121c6362662400da296580c12c8834c"
        Me.HorizontalLine2.Name = "HorizontalLine2"
        Me.HorizontalLine2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine2.Interaction = Nothing
        Me.HorizontalLine2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive42
        '
        Me.EndPointPrimitive42 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.71, 0.01, 0, 0)
        Me.EndPointPrimitive42.Name = "EndPointPrimitive42"
        Me.EndPointPrimitive42.ReferenceToGuid = "7f3e115671bc48c4aff0f9f0ede0b471"
        Me.EndPointPrimitive42.Guid = Nothing
        Me.EndPointPrimitive42.Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.12, 0.01, 0, 0)
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "2f2e77446d9b4a588de32c1dc13df362"
        Me.EndPointPrimitive15.Guid = Nothing
        Me.EndPointPrimitive15.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.64, 0.01, 0, 0)
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "a2a573d7ddc64c0e9ef92c765a2d2d33"
        Me.EndPointPrimitive19.Guid = Nothing
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.61, 0, 0, 0)
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "33e1dccb93db4db2af56221f92dd87af"
        Me.EndPointPrimitive22.Guid = Nothing
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.83, 0, 0, 0)
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "6318416a8c1e4bb09d07f224b18f8157"
        Me.EndPointPrimitive18.Guid = Nothing
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'Panel2
        '
        Me.Panel2.Guid = Nothing
        Me.Panel2.Interaction = Nothing
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Guid = Nothing
        Me.GroupFooter1.Interaction = Nothing
        AddHandler Me.GroupFooter1.AfterPrint, AddressOf Me.GroupFooter1_AfterPrint
        '
        'VerticalLine29
        '
        Me.VerticalLine29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 5.48, 0.01, 1.2)
        Me.VerticalLine29.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLine29.Guid = "8860f947c1bc4093b9411872d7f6729a"
        Me.VerticalLine29.Name = "VerticalLine29"
        Me.VerticalLine29.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine29.Interaction = Nothing
        Me.VerticalLine29.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine31
        '
        Me.VerticalLine31 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.25, 5.55, 0.01, 1.13)
        Me.VerticalLine31.Color = System.Drawing.Color.Black
        Me.VerticalLine31.Guid = "83bd837047ba48d4bc9cdfd8d242dedc"
        Me.VerticalLine31.Name = "VerticalLine31"
        Me.VerticalLine31.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine31.Interaction = Nothing
        Me.VerticalLine31.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.6, -0.88, 0, 0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "1a5662c3f835424a8daed99bd6fc8b8a"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, -0.58, 0, 0)
        Me.StartPointPrimitive16.Guid = "fdc0e9164b224ccbb427340b93f5af02"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "daa0eaab67d4462e93ad7635644a3af2"
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, -0.58, 0, 0)
        Me.StartPointPrimitive17.Guid = "c7809ad3345a4cb0ab6a0c4e9f3b462e"
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.8, -0.58, 0, 0)
        Me.StartPointPrimitive20.Guid = "e020d30c34e844fea7a9d2650cdec312"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "3b4b112cc8dc4e11aefd3129f6500ead"
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.5, -0.58, 0, 0)
        Me.StartPointPrimitive21.Guid = "412a0dba19144f09a9bac00dcf206099"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "03fe4267a048414ebbedf5b619a318cb"
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.2, -0.58, 0, 0)
        Me.StartPointPrimitive22.Guid = "5e5a310b29194a97a1a2a7563442a5d9"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "bc5e3490e82a44298f55cdeb0fc1cbdc"
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.6, -0.58, 0, 0)
        Me.StartPointPrimitive23.Guid = "fb1dafc2843e4d4fa7e86e69167d14f1"
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "6c9d140590a14b05b7996e3326b24797"
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.9, -0.58, 0, 0)
        Me.StartPointPrimitive24.Guid = "36f0e2d4137d42c5bca5e958af569baf"
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "3cf2c1ddc5324c2087cbf96a98246562"
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.6, -0.58, 0, 0)
        Me.StartPointPrimitive25.Guid = "5bfdf2a42a264e50b22342cade8ea69c"
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "3b823008d36a4e048491e73a76024a8c"
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.4, -0.58, 0, 0)
        Me.StartPointPrimitive26.Guid = "94da2660030f472a88420e805022bc37"
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 3.83, 0.01, 1.92)
        Me.VerticalLine16.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLine16.Guid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.43, 4.1, 0.01, 1.14)
        Me.VerticalLine17.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLine17.Guid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine6
        '
        Me.VerticalLine6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.03, 2.97, 0.01, 1.33)
        Me.VerticalLine6.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLine6.Guid = "6abf40bd08684660800e0c38ac90e0cc"
        Me.VerticalLine6.Name = "VerticalLine6"
        Me.VerticalLine6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine6.Interaction = Nothing
        Me.VerticalLine6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.3, 0.96, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 5.48, 0.01, 1.19)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive1.Guid = "51de00fe95434e3dac483a849c209576"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.95, 5.55, 0.01, 1.12)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive2.Guid = "8a6bd5cbc06f4d9b99bd415f2161ecfd"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 5.56, 0.01, 1.11)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive3.Guid = "e1c255fc89804691bb732442791b2e38"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.75, 5.55, 0.01, 0.2)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive4.Guid = "d1fe6c6b78e74b64a25c90fe43e16f74"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15, 7.09, 0.01, 1.6)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "55fc833ee6e5434399d80ba7b7842a47"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 7.09, 0.01, 1.6)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "d27991d1775b4498832dd645b4281dc5"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.9, 3.03, 0.01, 0.7)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive7.Guid = "b06fa3334bb940709de930b6c4b17d71"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.67, 3.04, 0.01, 0.69)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive8.Guid = "e9e1db5a03c6413a9f315d070e1ba520"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.27, 4.11, 0.01, 1.14)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive11.Guid = "2f2e77446d9b4a588de32c1dc13df362"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.96, 4.11, 0.01, 1.13)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive12.Guid = "6318416a8c1e4bb09d07f224b18f8157"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 4.1, 0.01, 1.15)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive13.Guid = "a2a573d7ddc64c0e9ef92c765a2d2d33"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.75, 4.1, 0.01, 1.14)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive14.Guid = "33e1dccb93db4db2af56221f92dd87af"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 4.08, 0.01, 1.41)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive15.Guid = "75a65f89bbda4b61912155e6d26bcd4c"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.6, 2.11, 0.01, 1.98)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive16.Guid = "b0f435f2878f4b63b4438ddb5c61f348"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.21, 2.11, 0.01, 1.8)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive17.Guid = "775d119e1e4d40789eb7a081919da238"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine3
        '
        Me.VerticalLine3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15, 7.09, 0.01, 1.8)
        Me.VerticalLine3.Color = System.Drawing.Color.Black
        Me.VerticalLine3.Guid = "852afab439a942b38417be95ee81ecec"
        Me.VerticalLine3.Name = "VerticalLine3"
        Me.VerticalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine3.Interaction = Nothing
        Me.VerticalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine5
        '
        Me.VerticalLine5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 7.09, 0.01, 1.8)
        Me.VerticalLine5.Color = System.Drawing.Color.Black
        Me.VerticalLine5.Guid = "af447791c1df45b49c28b313e7540fd8"
        Me.VerticalLine5.Name = "VerticalLine5"
        Me.VerticalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine5.Interaction = Nothing
        Me.VerticalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine7
        '
        Me.VerticalLine7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15, 7.09, 0.01, 1.6)
        Me.VerticalLine7.Color = System.Drawing.Color.Black
        Me.VerticalLine7.Guid = "16eb31859ae24287a091af4e19e47b8a"
        Me.VerticalLine7.Name = "VerticalLine7"
        Me.VerticalLine7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine7.Interaction = Nothing
        Me.VerticalLine7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine8
        '
        Me.VerticalLine8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 7.09, 0.01, 1.6)
        Me.VerticalLine8.Color = System.Drawing.Color.Black
        Me.VerticalLine8.Guid = "63deda7b7eb845558fa8ef02f19aace4"
        Me.VerticalLine8.Name = "VerticalLine8"
        Me.VerticalLine8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine8.Interaction = Nothing
        Me.VerticalLine8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine9
        '
        Me.VerticalLine9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15, 7.09, 0.01, 1.8)
        Me.VerticalLine9.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLine9.Guid = "96fa95b384344cbfb88633d92e95eae3"
        Me.VerticalLine9.Name = "VerticalLine9"
        Me.VerticalLine9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine9.Interaction = Nothing
        Me.VerticalLine9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine10
        '
        Me.VerticalLine10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 7.09, 0.01, 1.8)
        Me.VerticalLine10.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLine10.Guid = "34ea6b081ba044cdaee4f31d16fd02e3"
        Me.VerticalLine10.Name = "VerticalLine10"
        Me.VerticalLine10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine10.Interaction = Nothing
        Me.VerticalLine10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'Rectangle1
        '
        Me.Rectangle1 = New Stimulsoft.Report.Components.StiRectanglePrimitive()
        Me.Rectangle1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, 7.33, 3.57, 0.45)
        Me.Rectangle1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Rectangle1.Guid = "5831b26fb9294c539c10fdf994c1c1e1"
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.Interaction = Nothing
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.84, 4.11, 0.01, 1.14)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive10.Guid = "7f3e115671bc48c4aff0f9f0ede0b471"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive6
        '
        Me.StartPointPrimitive6 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.03, 2.97, 0, 0)
        Me.StartPointPrimitive6.Name = "StartPointPrimitive6"
        Me.StartPointPrimitive6.ReferenceToGuid = "6abf40bd08684660800e0c38ac90e0cc"
        Me.StartPointPrimitive6.Guid = Nothing
        Me.StartPointPrimitive6.Interaction = Nothing
        '
        'Page1
        '
        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.09, 0.01, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark()
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 69.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        AddHandler Me.Page1.BeforePrint, AddressOf Me.Page1_BeforePrint
        '
        'Lista_factura_PrinterSettings
        '
        Me.Lista_factura_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        AddHandler Me.EndRender, AddressOf Me.Lista_factura_EndRender
        Me.PrinterSettings = Me.Lista_factura_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text118.Page = Me.Page1
        Me.Text118.Parent = Me.PageHeader1
        Me.Text156.Page = Me.Page1
        Me.Text156.Parent = Me.PageHeader1
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        Me.DataBand1.Page = Me.Page1
        Me.DataBand1.Parent = Me.Page1
        Me.Image5.Page = Me.Page1
        Me.Image5.Parent = Me.DataBand1
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Panel3.Page = Me.Page1
        Me.Panel3.Parent = Me.GroupHeader1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.Panel3
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.Panel3
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.Panel3
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.Panel3
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.Panel3
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.Panel3
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.Panel3
        Me.Text135.Page = Me.Page1
        Me.Text135.Parent = Me.Panel3
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.Panel3
        Me.StartPointPrimitive48.Page = Me.Page1
        Me.StartPointPrimitive48.Parent = Me.Panel3
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.Panel3
        Me.Image1.Page = Me.Page1
        Me.Image1.Parent = Me.GroupHeader1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupHeader1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.GroupHeader1
        Me.lblCL.Page = Me.Page1
        Me.lblCL.Parent = Me.GroupHeader1
        Me.txtCL.Page = Me.Page1
        Me.txtCL.Parent = Me.GroupHeader1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupHeader1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.GroupHeader1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.GroupHeader1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.GroupHeader1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.GroupHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeader1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.GroupHeader1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.GroupHeader1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupHeader1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.GroupHeader1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.GroupHeader1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.GroupHeader1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.GroupHeader1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.GroupHeader1
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.GroupHeader1
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.GroupHeader1
        Me.Text83.Page = Me.Page1
        Me.Text83.Parent = Me.GroupHeader1
        Me.Text84.Page = Me.Page1
        Me.Text84.Parent = Me.GroupHeader1
        Me.Text85.Page = Me.Page1
        Me.Text85.Parent = Me.GroupHeader1
        Me.Text86.Page = Me.Page1
        Me.Text86.Parent = Me.GroupHeader1
        Me.Text87.Page = Me.Page1
        Me.Text87.Parent = Me.GroupHeader1
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.GroupHeader1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.GroupHeader1
        Me.Text90.Page = Me.Page1
        Me.Text90.Parent = Me.GroupHeader1
        Me.Text91.Page = Me.Page1
        Me.Text91.Parent = Me.GroupHeader1
        Me.Text92.Page = Me.Page1
        Me.Text92.Parent = Me.GroupHeader1
        Me.Text93.Page = Me.Page1
        Me.Text93.Parent = Me.GroupHeader1
        Me.Text94.Page = Me.Page1
        Me.Text94.Parent = Me.GroupHeader1
        Me.Text95.Page = Me.Page1
        Me.Text95.Parent = Me.GroupHeader1
        Me.Text96.Page = Me.Page1
        Me.Text96.Parent = Me.GroupHeader1
        Me.Text97.Page = Me.Page1
        Me.Text97.Parent = Me.GroupHeader1
        Me.Text115.Page = Me.Page1
        Me.Text115.Parent = Me.GroupHeader1
        Me.Text116.Page = Me.Page1
        Me.Text116.Parent = Me.GroupHeader1
        Me.txtInfcontr.Page = Me.Page1
        Me.txtInfcontr.Parent = Me.GroupHeader1
        Me.Text125.Page = Me.Page1
        Me.Text125.Parent = Me.GroupHeader1
        Me.Text126.Page = Me.Page1
        Me.Text126.Parent = Me.GroupHeader1
        Me.Text127.Page = Me.Page1
        Me.Text127.Parent = Me.GroupHeader1
        Me.Text128.Page = Me.Page1
        Me.Text128.Parent = Me.GroupHeader1
        Me.Text145.Page = Me.Page1
        Me.Text145.Parent = Me.GroupHeader1
        Me.Text146.Page = Me.Page1
        Me.Text146.Parent = Me.GroupHeader1
        Me.Text148.Page = Me.Page1
        Me.Text148.Parent = Me.GroupHeader1
        Me.Text150.Page = Me.Page1
        Me.Text150.Parent = Me.GroupHeader1
        Me.Text151.Page = Me.Page1
        Me.Text151.Parent = Me.GroupHeader1
        Me.Text152.Page = Me.Page1
        Me.Text152.Parent = Me.GroupHeader1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.GroupHeader1
        Me.Panel4.Page = Me.Page1
        Me.Panel4.Parent = Me.GroupHeader1
        Me.Text154.Page = Me.Page1
        Me.Text154.Parent = Me.Panel4
        Me.Text88.Page = Me.Page1
        Me.Text88.Parent = Me.Panel4
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.GroupHeader1
        Me.Text162.Page = Me.Page1
        Me.Text162.Parent = Me.GroupHeader1
        Me.Text163.Page = Me.Page1
        Me.Text163.Parent = Me.GroupHeader1
        Me.txtPcLuc.Page = Me.Page1
        Me.txtPcLuc.Parent = Me.GroupHeader1
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.GroupHeader1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupHeader1
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.GroupHeader1
        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.GroupHeader1
        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.GroupHeader1
        Me.EndPointPrimitive45.Page = Me.Page1
        Me.EndPointPrimitive45.Parent = Me.GroupHeader1
        Me.EndPointPrimitive46.Page = Me.Page1
        Me.EndPointPrimitive46.Parent = Me.GroupHeader1
        Me.EndPointPrimitive47.Page = Me.Page1
        Me.EndPointPrimitive47.Parent = Me.GroupHeader1
        Me.EndPointPrimitive48.Page = Me.Page1
        Me.EndPointPrimitive48.Parent = Me.GroupHeader1
        Me.EndPointPrimitive49.Page = Me.Page1
        Me.EndPointPrimitive49.Parent = Me.GroupHeader1
        Me.EndPointPrimitive50.Page = Me.Page1
        Me.EndPointPrimitive50.Parent = Me.GroupHeader1
        Me.HorizontalLine15.Page = Me.Page1
        Me.HorizontalLine15.Parent = Me.GroupHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.GroupHeader1
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.GroupHeader1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupHeader1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupHeader1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.GroupHeader1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.GroupHeader1
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.GroupHeader1
        Me.StartPointPrimitive33.Page = Me.Page1
        Me.StartPointPrimitive33.Parent = Me.GroupHeader1
        Me.StartPointPrimitive34.Page = Me.Page1
        Me.StartPointPrimitive34.Parent = Me.GroupHeader1
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.GroupHeader1
        Me.HorizontalLinePrimitive13.Page = Me.Page1
        Me.HorizontalLinePrimitive13.Parent = Me.GroupHeader1
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.GroupHeader1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.GroupHeader1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.GroupHeader1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.GroupHeader1
        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.GroupHeader1
        Me.Data1.MasterComponent = Me.DataBand1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.Data1
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.Data1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Data1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Data1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Data1
        Me.Text132.Page = Me.Page1
        Me.Text132.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.GroupFooter1
        Me.Image2.Page = Me.Page1
        Me.Image2.Parent = Me.Panel1
        Me.Text119.Page = Me.Page1
        Me.Text119.Parent = Me.Panel1
        Me.Text120.Page = Me.Page1
        Me.Text120.Parent = Me.Panel1
        Me.Text129.Page = Me.Page1
        Me.Text129.Parent = Me.Panel1
        Me.Text130.Page = Me.Page1
        Me.Text130.Parent = Me.Panel1
        Me.Text131.Page = Me.Page1
        Me.Text131.Parent = Me.Panel1
        Me.Text133.Page = Me.Page1
        Me.Text133.Parent = Me.Panel1
        Me.Text134.Page = Me.Page1
        Me.Text134.Parent = Me.Panel1
        Me.Text143.Page = Me.Page1
        Me.Text143.Parent = Me.Panel1
        Me.Text147.Page = Me.Page1
        Me.Text147.Parent = Me.Panel1
        Me.Text109.Page = Me.Page1
        Me.Text109.Parent = Me.Panel1
        Me.Text110.Page = Me.Page1
        Me.Text110.Parent = Me.Panel1
        Me.Text111.Page = Me.Page1
        Me.Text111.Parent = Me.Panel1
        Me.Text112.Page = Me.Page1
        Me.Text112.Parent = Me.Panel1
        Me.Text114.Page = Me.Page1
        Me.Text114.Parent = Me.Panel1
        Me.Text117.Page = Me.Page1
        Me.Text117.Parent = Me.Panel1
        Me.Text122.Page = Me.Page1
        Me.Text122.Parent = Me.Panel1
        Me.Text123.Page = Me.Page1
        Me.Text123.Parent = Me.Panel1
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.Panel1
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.Panel1
        Me.Text63.Page = Me.Page1
        Me.Text63.Parent = Me.Panel1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.Panel1
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.Panel1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.Panel1
        Me.Text68.Page = Me.Page1
        Me.Text68.Parent = Me.Panel1
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.Panel1
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.Panel1
        Me.Text72.Page = Me.Page1
        Me.Text72.Parent = Me.Panel1
        Me.Text73.Page = Me.Page1
        Me.Text73.Parent = Me.Panel1
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.Panel1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.Panel1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.Panel1
        Me.Text57.Page = Me.Page1
        Me.Text57.Parent = Me.Panel1
        Me.Text58.Page = Me.Page1
        Me.Text58.Parent = Me.Panel1
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.Panel1
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.Panel1
        Me.Text108.Page = Me.Page1
        Me.Text108.Parent = Me.Panel1
        Me.Text113.Page = Me.Page1
        Me.Text113.Parent = Me.Panel1
        Me.Image4.Page = Me.Page1
        Me.Image4.Parent = Me.Panel1
        Me.Text161.Page = Me.Page1
        Me.Text161.Parent = Me.Panel1
        Me.HorizontalLine25.Page = Me.Page1
        Me.HorizontalLine25.Parent = Me.Panel1
        Me.StartPointPrimitive38.Page = Me.Page1
        Me.StartPointPrimitive38.Parent = Me.Panel1
        Me.HorizontalLine26.Page = Me.Page1
        Me.HorizontalLine26.Parent = Me.Panel1
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.Panel1
        Me.HorizontalLine28.Page = Me.Page1
        Me.HorizontalLine28.Parent = Me.Panel1
        Me.StartPointPrimitive39.Page = Me.Page1
        Me.StartPointPrimitive39.Parent = Me.Panel1
        Me.EndPointPrimitive32.Page = Me.Page1
        Me.EndPointPrimitive32.Parent = Me.Panel1
        Me.HorizontalLine32.Page = Me.Page1
        Me.HorizontalLine32.Parent = Me.Panel1
        Me.StartPointPrimitive40.Page = Me.Page1
        Me.StartPointPrimitive40.Parent = Me.Panel1
        Me.EndPointPrimitive33.Page = Me.Page1
        Me.EndPointPrimitive33.Parent = Me.Panel1
        Me.StartPointPrimitive41.Page = Me.Page1
        Me.StartPointPrimitive41.Parent = Me.Panel1
        Me.EndPointPrimitive34.Page = Me.Page1
        Me.EndPointPrimitive34.Parent = Me.Panel1
        Me.HorizontalLine12.Page = Me.Page1
        Me.HorizontalLine12.Parent = Me.Panel1
        Me.HorizontalLine14.Page = Me.Page1
        Me.HorizontalLine14.Parent = Me.Panel1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.Panel1
        Me.HorizontalLine16.Page = Me.Page1
        Me.HorizontalLine16.Parent = Me.Panel1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.Panel1
        Me.HorizontalLine19.Page = Me.Page1
        Me.HorizontalLine19.Parent = Me.Panel1
        Me.HorizontalLine21.Page = Me.Page1
        Me.HorizontalLine21.Parent = Me.Panel1
        Me.HorizontalLine22.Page = Me.Page1
        Me.HorizontalLine22.Parent = Me.Panel1
        Me.StartPointPrimitive35.Page = Me.Page1
        Me.StartPointPrimitive35.Parent = Me.Panel1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Panel1
        Me.HorizontalLinePrimitive7.Page = Me.Page1
        Me.HorizontalLinePrimitive7.Parent = Me.Panel1
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.Panel1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.Panel1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.Panel1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.Panel1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.Panel1
        Me.HorizontalLine13.Page = Me.Page1
        Me.HorizontalLine13.Parent = Me.Panel1
        Me.HorizontalLine24.Page = Me.Page1
        Me.HorizontalLine24.Parent = Me.Panel1
        Me.StartPointPrimitive42.Page = Me.Page1
        Me.StartPointPrimitive42.Parent = Me.Panel1
        Me.EndPointPrimitive35.Page = Me.Page1
        Me.EndPointPrimitive35.Parent = Me.Panel1
        Me.StartPointPrimitive43.Page = Me.Page1
        Me.StartPointPrimitive43.Parent = Me.Panel1
        Me.EndPointPrimitive38.Page = Me.Page1
        Me.EndPointPrimitive38.Parent = Me.Panel1
        Me.StartPointPrimitive44.Page = Me.Page1
        Me.StartPointPrimitive44.Parent = Me.Panel1
        Me.EndPointPrimitive39.Page = Me.Page1
        Me.EndPointPrimitive39.Parent = Me.Panel1
        Me.StartPointPrimitive46.Page = Me.Page1
        Me.StartPointPrimitive46.Parent = Me.Panel1
        Me.EndPointPrimitive40.Page = Me.Page1
        Me.EndPointPrimitive40.Parent = Me.Panel1
        Me.HorizontalLine20.Page = Me.Page1
        Me.HorizontalLine20.Parent = Me.Panel1
        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.Panel1
        Me.EndPointPrimitive41.Page = Me.Page1
        Me.EndPointPrimitive41.Parent = Me.Panel1
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.Panel1
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.GroupFooter1
        Me.Image3.Page = Me.Page1
        Me.Image3.Parent = Me.Panel2
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.Panel2
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.Panel2
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.Panel2
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.Panel2
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.Panel2
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.Panel2
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.Panel2
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.Panel2
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.Panel2
        Me.Text49.Page = Me.Page1
        Me.Text49.Parent = Me.Panel2
        Me.Text52.Page = Me.Page1
        Me.Text52.Parent = Me.Panel2
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.Panel2
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.Panel2
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.Panel2
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.Panel2
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.Panel2
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.Panel2
        Me.txtExpl2.Page = Me.Page1
        Me.txtExpl2.Parent = Me.Panel2
        Me.Text99.Page = Me.Page1
        Me.Text99.Parent = Me.Panel2
        Me.Text100.Page = Me.Page1
        Me.Text100.Parent = Me.Panel2
        Me.Text101.Page = Me.Page1
        Me.Text101.Parent = Me.Panel2
        Me.Text102.Page = Me.Page1
        Me.Text102.Parent = Me.Panel2
        Me.Text103.Page = Me.Page1
        Me.Text103.Parent = Me.Panel2
        Me.InitializeComponent6()
    End Sub

End Class
