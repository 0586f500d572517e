Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Print
Imports Stimulsoft.Report.Dictionary


Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent3()
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26.Guid = "94da2660030f472a88420e805022bc37"
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "bfbc6755fbcf49e385317a4dec6ba0ff"
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'VerticalLine17
        '
        Me.VerticalLine17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine17.ClientRectangle = New RectangleD(0.4, 1.84, 0.01, 0.53)
        Me.VerticalLine17.Color = System.Drawing.Color.Black
        Me.VerticalLine17.Guid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.VerticalLine17.Name = "VerticalLine17"
        Me.VerticalLine17.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine17.Interaction = Nothing
        Me.VerticalLine17.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine18
        '
        Me.VerticalLine18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine18.ClientRectangle = New RectangleD(3.16, 1.84, 0.01, 0.53)
        Me.VerticalLine18.Color = System.Drawing.Color.Black
        Me.VerticalLine18.Guid = "c34da79f7ee74f40955e3391ecd6190b"
        Me.VerticalLine18.Name = "VerticalLine18"
        Me.VerticalLine18.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine18.Interaction = Nothing
        Me.VerticalLine18.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine20
        '
        Me.VerticalLine20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine20.ClientRectangle = New RectangleD(3.5, 1.84, 0.01, 0.53)
        Me.VerticalLine20.Color = System.Drawing.Color.Black
        Me.VerticalLine20.Guid = "0f8ca7e421cb40e3b32448c661176410"
        Me.VerticalLine20.Name = "VerticalLine20"
        Me.VerticalLine20.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine20.Interaction = Nothing
        Me.VerticalLine20.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine21.ClientRectangle = New RectangleD(6.3, 1.84, 0.01, 0.53)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "0a9b14fa8cc34a99b732027a53553710"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine23
        '
        Me.VerticalLine23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine23.ClientRectangle = New RectangleD(6.88, 1.84, 0.01, 0.53)
        Me.VerticalLine23.Color = System.Drawing.Color.Black
        Me.VerticalLine23.Guid = "32cd19e6a9784504bc34e03a820de194"
        Me.VerticalLine23.Name = "VerticalLine23"
        Me.VerticalLine23.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine23.Interaction = Nothing
        Me.VerticalLine23.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine1
        '
        Me.VerticalLine1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine1.ClientRectangle = New RectangleD(4.1, 2.08, 0.01, 0.28)
        Me.VerticalLine1.Color = System.Drawing.Color.Black
        Me.VerticalLine1.Guid = "a0b6a96e7801426885d7e0060b7cb534"
        Me.VerticalLine1.Name = "VerticalLine1"
        Me.VerticalLine1.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine1.Interaction = Nothing
        Me.VerticalLine1.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine2
        '
        Me.VerticalLine2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine2.ClientRectangle = New RectangleD(5.64, 2.08, 0.01, 0.28)
        Me.VerticalLine2.Color = System.Drawing.Color.Black
        Me.VerticalLine2.Guid = "f037d06e663f4981b714175b9a478eab"
        Me.VerticalLine2.Name = "VerticalLine2"
        Me.VerticalLine2.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine2.Interaction = Nothing
        Me.VerticalLine2.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine4
        '
        Me.VerticalLine4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine4.ClientRectangle = New RectangleD(4.83, 2.09, 0.01, 0.28)
        Me.VerticalLine4.Color = System.Drawing.Color.Black
        Me.VerticalLine4.Guid = "97dba9a14195449c956f1c1618e1a9eb"
        Me.VerticalLine4.Name = "VerticalLine4"
        Me.VerticalLine4.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine4.Interaction = Nothing
        Me.VerticalLine4.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive28.ClientRectangle = New RectangleD(8.3, 0.96, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "e748864d946e45b68215849431712550"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'VerticalLine29
        '
        Me.VerticalLine29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine29.ClientRectangle = New RectangleD(0.04, 3.92, 0.01, 0.39)
        Me.VerticalLine29.Color = System.Drawing.Color.Black
        Me.VerticalLine29.Guid = "0c40e6e4577b4224b051088c19488dd9"
        Me.VerticalLine29.Name = "VerticalLine29"
        Me.VerticalLine29.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine29.Interaction = Nothing
        Me.VerticalLine29.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine31
        '
        Me.VerticalLine31 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine31.ClientRectangle = New RectangleD(0.58, 3.92, 0.01, 0.39)
        Me.VerticalLine31.Color = System.Drawing.Color.Black
        Me.VerticalLine31.Guid = "a1ffa5367d9e45b18fd938dc037a7951"
        Me.VerticalLine31.Name = "VerticalLine31"
        Me.VerticalLine31.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine31.Interaction = Nothing
        Me.VerticalLine31.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine32
        '
        Me.VerticalLine32 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLine32.ClientRectangle = New RectangleD(2.59, 3.92, 0.01, 0.39)
        Me.VerticalLine32.Color = System.Drawing.Color.Black
        Me.VerticalLine32.Guid = "4026e1963d284785acecf6dbd8ab5be4"
        Me.VerticalLine32.Name = "VerticalLine32"
        Me.VerticalLine32.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine32.Interaction = Nothing
        Me.VerticalLine32.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive1.ClientRectangle = New RectangleD(4.45, 3.92, 0.01, 0.39)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "ce709a720287454a9072e8c4c583f170"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive2.ClientRectangle = New RectangleD(4.02, 3.92, 0.01, 0.39)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "47028509699f4aeca69500b63838ad81"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive3.ClientRectangle = New RectangleD(3.3, 3.92, 0.01, 0.39)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "58e66dae48f3497599b1e4c65fc810c7"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive5.ClientRectangle = New RectangleD(7.01, 3.92, 0.01, 0.39)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "39051b0e4a724b23815131d229764d9e"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive7.ClientRectangle = New RectangleD(7.72, 3.92, 0.01, 0.39)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "be019a02b596412db1b9a862b20ab87f"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive15.ClientRectangle = New RectangleD(7.37, 2.68, 0.01, 0.23)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive15.Guid = "c69a640a68444ae5ad63d48508f4801a"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive4.ClientRectangle = New RectangleD(0.09, 1.84, 0.01, 0.54)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive4.Guid = "9011fa28bf434a0d87924897befc56a7"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive6
        '
        Me.VerticalLinePrimitive6 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive6.ClientRectangle = New RectangleD(7.37, 1.84, 0.01, 0.52)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive6.Guid = "a032c3d723ab46749a39b588728b2c62"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive8.ClientRectangle = New RectangleD(0.09, 2.68, 0.01, 0.23)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.VerticalLinePrimitive8.Guid = "b4313cb49c514f1a8a941064fd5f75b5"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive22.ClientRectangle = New RectangleD(3.76, 4.49, 0, 0)
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "017865d0141a4eb6848ec12796250c25"
        Me.EndPointPrimitive22.Guid = Nothing
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive30.ClientRectangle = New RectangleD(10.72, 5.23, 0, 0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "37f15cbb5bfe4b5a911b11032075fa05"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive24.ClientRectangle = New RectangleD(10.72, 4.48, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "37f15cbb5bfe4b5a911b11032075fa05"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive10.ClientRectangle = New RectangleD(10.66, 5.17, 0.01, 0.12)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "ac424b91c0484a539ebf130e146094fa"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive32.ClientRectangle = New RectangleD(10.66, 5.17, 0, 0)
        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"
        Me.StartPointPrimitive32.ReferenceToGuid = "ac424b91c0484a539ebf130e146094fa"
        Me.StartPointPrimitive32.Guid = Nothing
        Me.StartPointPrimitive32.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive26.ClientRectangle = New RectangleD(10.66, 5.29, 0, 0)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "ac424b91c0484a539ebf130e146094fa"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive19.ClientRectangle = New RectangleD(10.63, 5.41, 0, 0)
        Me.EndPointPrimitive19.Guid = "6a3650f42a2642fc944f2a286e2a77b7"
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "ac424b91c0484a539ebf130e146094fa"
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive19.ClientRectangle = New RectangleD(10.63, 5.29, 0, 0)
        Me.StartPointPrimitive19.Guid = "a382650d2dc7445888f731cebd71e653"
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "ac424b91c0484a539ebf130e146094fa"
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive9.ClientRectangle = New RectangleD(3.37, 5.36, 0.01, 0.22)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "5baff9672b01451c9c47b96577b46caf"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive()
        Me.VerticalLinePrimitive11.ClientRectangle = New RectangleD(7.04, 5.36, 0.01, 0.22)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "d3d376a5328f44deb1cde5160edfd287"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New StiCap(10, StiCapStyle.None, 10, True, System.Drawing.Color.Black)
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
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 50.0!)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings()
        '
        'Report
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.Report_EndRender)
        Me.PrinterSettings = Me.Report_PrinterSettings
        '
        'Page1
        '
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageFooter1
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.Page1
        Me.Text65.Page = Me.Page1
        Me.Text65.Parent = Me.Page1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.Page1
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.Page1
        Me.GroupHeader1.Page = Me.Page1
        Me.GroupHeader1.Parent = Me.Page1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.GroupHeader1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.GroupHeader1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupHeader1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.GroupHeader1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.GroupHeader1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.GroupHeader1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.GroupHeader1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupHeader1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.GroupHeader1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.GroupHeader1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.GroupHeader1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.GroupHeader1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.GroupHeader1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.GroupHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.GroupHeader1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.GroupHeader1
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.GroupHeader1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.GroupHeader1
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.GroupHeader1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.GroupHeader1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.GroupHeader1
        Me.Text43.Page = Me.Page1
        Me.Text43.Parent = Me.GroupHeader1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.GroupHeader1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupHeader1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.GroupHeader1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.GroupHeader1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.GroupHeader1
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.GroupHeader1
        Me.Text76.Page = Me.Page1
        Me.Text76.Parent = Me.GroupHeader1
        Me.HorizontalLine8.Page = Me.Page1
        Me.HorizontalLine8.Parent = Me.GroupHeader1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.GroupHeader1
        Me.EndPointPrimitive17.Page = Me.Page1
        Me.EndPointPrimitive17.Parent = Me.GroupHeader1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.GroupHeader1
        Me.EndPointPrimitive18.Page = Me.Page1
        Me.EndPointPrimitive18.Parent = Me.GroupHeader1
        Me.StartPointPrimitive37.Page = Me.Page1
        Me.StartPointPrimitive37.Parent = Me.GroupHeader1
        Me.EndPointPrimitive20.Page = Me.Page1
        Me.EndPointPrimitive20.Parent = Me.GroupHeader1
        Me.StartPointPrimitive45.Page = Me.Page1
        Me.StartPointPrimitive45.Parent = Me.GroupHeader1
        Me.StartPointPrimitive47.Page = Me.Page1
        Me.StartPointPrimitive47.Parent = Me.GroupHeader1
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.GroupHeader1
        Me.HorizontalLine1.Page = Me.Page1
        Me.HorizontalLine1.Parent = Me.GroupHeader1
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.GroupHeader1
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.GroupHeader1
        Me.StartPointPrimitive4.Page = Me.Page1
        Me.StartPointPrimitive4.Parent = Me.GroupHeader1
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
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.GroupHeader1
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.GroupHeader1
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.GroupHeader1
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.GroupHeader1
        Me.StartPointPrimitive6.Page = Me.Page1
        Me.StartPointPrimitive6.Parent = Me.GroupHeader1
        Me.EndPointPrimitive6.Page = Me.Page1
        Me.EndPointPrimitive6.Parent = Me.GroupHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.GroupHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.GroupHeader1
        Me.Data1.Page = Me.Page1
        Me.Data1.Parent = Me.Page1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.Data1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.Data1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.Data1
        Me.Text48.Page = Me.Page1
        Me.Text48.Parent = Me.Data1
        Me.Text60.Page = Me.Page1
        Me.Text60.Parent = Me.Data1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.Data1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.Data1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.Data1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.Data1
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.Data1
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.Data1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.Data1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.Data1
        Me.GroupFooter1.Page = Me.Page1
        Me.GroupFooter1.Parent = Me.Page1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.GroupFooter1
        Me.Text54.Page = Me.Page1
        Me.Text54.Parent = Me.GroupFooter1
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.GroupFooter1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.GroupFooter1
        Me.Text53.Page = Me.Page1
        Me.Text53.Parent = Me.GroupFooter1
        Me.Text56.Page = Me.Page1
        Me.Text56.Parent = Me.GroupFooter1
        Me.Text59.Page = Me.Page1
        Me.Text59.Parent = Me.GroupFooter1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.GroupFooter1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupFooter1
        Me.Text33.Page = Me.Page1
        Me.Text33.Parent = Me.GroupFooter1
        Me.Text69.Page = Me.Page1
        Me.Text69.Parent = Me.GroupFooter1
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.GroupFooter1
        Me.Text71.Page = Me.Page1
        Me.Text71.Parent = Me.GroupFooter1
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.GroupFooter1
        Me.Text67.Page = Me.Page1
        Me.Text67.Parent = Me.GroupFooter1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.GroupFooter1
        Me.Text30.Page = Me.Page1
        Me.Text30.Parent = Me.GroupFooter1
        Me.HorizontalLine2.Page = Me.Page1
        Me.HorizontalLine2.Parent = Me.GroupFooter1
        Me.HorizontalLine17.Page = Me.Page1
        Me.HorizontalLine17.Parent = Me.GroupFooter1
        Me.HorizontalLine18.Page = Me.Page1
        Me.HorizontalLine18.Parent = Me.GroupFooter1
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.GroupFooter1
        Me.HorizontalLinePrimitive2.Page = Me.Page1
        Me.HorizontalLinePrimitive2.Parent = Me.GroupFooter1
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.GroupFooter1
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.GroupFooter1
        Me.StartPointPrimitive5.Page = Me.Page1
        Me.StartPointPrimitive5.Parent = Me.GroupFooter1
        Me.EndPointPrimitive5.Page = Me.Page1
        Me.EndPointPrimitive5.Parent = Me.GroupFooter1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.GroupFooter1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.GroupFooter1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.GroupFooter1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.GroupFooter1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.GroupFooter1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.GroupFooter1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.GroupFooter1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.GroupFooter1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.GroupFooter1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.GroupFooter1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.GroupFooter1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.GroupFooter1
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        Me.HorizontalLinePrimitive3.Page = Me.Page1
        Me.HorizontalLinePrimitive3.Parent = Me.GroupHeaderBand1
        Me.DataBand1.Page = Me.Page1
        Me.DataBand1.Parent = Me.Page1
        Me.GroupFooterBand1.Page = Me.Page1
        Me.GroupFooterBand1.Parent = Me.Page1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.GroupFooterBand1
        Me.Text32.Page = Me.Page1
        Me.Text32.Parent = Me.GroupFooterBand1
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.GroupFooterBand1
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.GroupFooterBand1
        Me.Text35.Page = Me.Page1
        Me.Text35.Parent = Me.GroupFooterBand1
        Me.StartPointPrimitive18.Page = Me.Page1
        Me.StartPointPrimitive18.Parent = Me.GroupFooterBand1
        Me.EndPointPrimitive16.Page = Me.Page1
        Me.EndPointPrimitive16.Parent = Me.GroupFooterBand1
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.GroupFooterBand1
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.GroupFooterBand1
        Me.FooterBand1.Page = Me.Page1
        Me.FooterBand1.Parent = Me.Page1
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.FooterBand1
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
        Me.VerticalLine17.Page = Me.Page1
        Me.VerticalLine17.Parent = Me.Page1
        Me.VerticalLine18.Page = Me.Page1
        Me.VerticalLine18.Parent = Me.Page1
        Me.VerticalLine20.Page = Me.Page1
        Me.VerticalLine20.Parent = Me.Page1
        Me.VerticalLine21.Page = Me.Page1
        Me.VerticalLine21.Parent = Me.Page1
        Me.VerticalLine23.Page = Me.Page1
        Me.VerticalLine23.Parent = Me.Page1
        Me.VerticalLine1.Page = Me.Page1
        Me.VerticalLine1.Parent = Me.Page1
        Me.VerticalLine2.Page = Me.Page1
        Me.VerticalLine2.Parent = Me.Page1
        Me.VerticalLine4.Page = Me.Page1
        Me.VerticalLine4.Parent = Me.Page1
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1
        Me.VerticalLine29.Page = Me.Page1
        Me.VerticalLine29.Parent = Me.Page1
        Me.VerticalLine31.Page = Me.Page1
        Me.VerticalLine31.Parent = Me.Page1
        Me.VerticalLine32.Page = Me.Page1
        Me.VerticalLine32.Parent = Me.Page1
        Me.VerticalLinePrimitive1.Page = Me.Page1
        Me.VerticalLinePrimitive1.Parent = Me.Page1
        Me.VerticalLinePrimitive2.Page = Me.Page1
        Me.VerticalLinePrimitive2.Parent = Me.Page1
        Me.VerticalLinePrimitive3.Page = Me.Page1
        Me.VerticalLinePrimitive3.Parent = Me.Page1
        Me.VerticalLinePrimitive5.Page = Me.Page1
        Me.VerticalLinePrimitive5.Parent = Me.Page1
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1
        Me.VerticalLinePrimitive4.Page = Me.Page1
        Me.VerticalLinePrimitive4.Parent = Me.Page1
        Me.VerticalLinePrimitive6.Page = Me.Page1
        Me.VerticalLinePrimitive6.Parent = Me.Page1
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        Me.EndPointPrimitive22.Page = Me.Page1
        Me.EndPointPrimitive22.Parent = Me.Page1
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.Page1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.Page1
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.Page1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Page1
        Me.EndPointPrimitive19.Page = Me.Page1
        Me.EndPointPrimitive19.Parent = Me.Page1
        Me.StartPointPrimitive19.Page = Me.Page1
        Me.StartPointPrimitive19.Parent = Me.Page1
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        '
        'DataBand1
        '
        AddHandler Me.DataBand1.BeginRender, New System.EventHandler(AddressOf Me.DataBand1__BeginRender)
        AddHandler Me.DataBand1.EndRender, New System.EventHandler(AddressOf Me.DataBand1__EndRender)
        '
        'GroupHeader1
        '
        AddHandler Me.GroupHeader1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeader1__BeginRender)
        AddHandler Me.GroupHeader1.EndRender, New System.EventHandler(AddressOf Me.GroupHeader1__EndRender)
        '
        'GroupHeaderBand1
        '
        AddHandler Me.GroupHeaderBand1.BeginRender, New System.EventHandler(AddressOf Me.GroupHeaderBand1__BeginRender)
        AddHandler Me.GroupHeaderBand1.EndRender, New System.EventHandler(AddressOf Me.GroupHeaderBand1__EndRender)
        '
        'DataBand1
        '
        AddHandler Me.DataBand1.Rendering, New System.EventHandler(AddressOf Me.DataBand1__Rendering)
        '
        'Data1
        '
        AddHandler Me.Data1.Rendering, New System.EventHandler(AddressOf Me.DATA1__Rendering)
        '
        'ReportWordsToEnd
        '
        AddHandler Me.EndRender, New System.EventHandler(AddressOf Me.ReportWordsToEnd__EndRender)
        '
        'Report
        '
        Me.AggregateFunctions = New Object() {Me.Text65_Sum, Me.Text66_Sum, Me.Text78_Sum, Me.Text31_Sum, Me.Text32_Sum, Me.Text34_Sum, Me.Text35_Sum, Me.Text54_Sum, Me.Text55_Sum, Me.Text16_Sum, Me.Text53_Sum}

        Me.PageFooter1.Components.Clear()
        Me.PageFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text50, Me.Text28})
        Me.GroupHeader1.Components.Clear()
        Me.GroupHeader1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text11, Me.Text17, Me.Text20, Me.Text24, Me.Text26, Me.Text27, Me.Text2, Me.Text15, Me.Text25, Me.Text38, Me.Text40, Me.Text5, Me.Text6, Me.Text36, Me.Text37, Me.Text4, Me.Text7, Me.Text8, Me.Text9, Me.Text10, Me.Text14, Me.Text43, Me.Text44, Me.Text13, Me.Text3, Me.Text46, Me.Text29, Me.Text75, Me.Text76, Me.HorizontalLine8, Me.StartPointPrimitive27, Me.EndPointPrimitive17, Me.StartPointPrimitive28, Me.EndPointPrimitive18, Me.StartPointPrimitive37, Me.EndPointPrimitive20, Me.StartPointPrimitive45, Me.StartPointPrimitive47, Me.EndPointPrimitive23, Me.HorizontalLine1, Me.StartPointPrimitive1, Me.StartPointPrimitive2, Me.StartPointPrimitive4, Me.EndPointPrimitive27, Me.EndPointPrimitive36, Me.EndPointPrimitive37, Me.EndPointPrimitive45, Me.EndPointPrimitive46, Me.EndPointPrimitive47, Me.EndPointPrimitive48, Me.EndPointPrimitive49, Me.EndPointPrimitive50, Me.HorizontalLine15, Me.EndPointPrimitive21, Me.EndPointPrimitive1, Me.EndPointPrimitive2, Me.EndPointPrimitive4, Me.StartPointPrimitive6, Me.EndPointPrimitive6, Me.StartPointPrimitive14, Me.EndPointPrimitive14})
        Me.Data1.Components.Clear()
        Me.Data1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text18, Me.Text45, Me.Text47, Me.Text48, Me.Text60, Me.Text12, Me.Text62, Me.Text61, Me.Text19, Me.StartPointPrimitive13, Me.EndPointPrimitive13, Me.StartPointPrimitive15, Me.EndPointPrimitive15})
        Me.GroupFooter1.Components.Clear()
        Me.GroupFooter1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text1, Me.Text54, Me.Text55, Me.Text16, Me.Text53, Me.Text56, Me.Text59, Me.Text22, Me.Text23, Me.Text33, Me.Text69, Me.Text70, Me.Text71, Me.Text74, Me.Text67, Me.Text21, Me.Text30, Me.HorizontalLine2, Me.HorizontalLine17, Me.HorizontalLine18, Me.HorizontalLinePrimitive1, Me.HorizontalLinePrimitive2, Me.StartPointPrimitive3, Me.EndPointPrimitive3, Me.StartPointPrimitive5, Me.EndPointPrimitive5, Me.StartPointPrimitive7, Me.EndPointPrimitive7, Me.StartPointPrimitive8, Me.EndPointPrimitive8, Me.StartPointPrimitive9, Me.EndPointPrimitive9, Me.StartPointPrimitive10, Me.EndPointPrimitive10, Me.StartPointPrimitive11, Me.EndPointPrimitive11, Me.StartPointPrimitive12, Me.EndPointPrimitive12})
        Me.GroupHeaderBand1.Components.Clear()
        Me.GroupHeaderBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLinePrimitive3})
        Me.GroupFooterBand1.Components.Clear()
        Me.GroupFooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.Text31, Me.Text32, Me.Text34, Me.Text80, Me.Text35, Me.StartPointPrimitive18, Me.EndPointPrimitive16, Me.StartPointPrimitive29, Me.EndPointPrimitive25})
        Me.FooterBand1.Components.Clear()
        Me.FooterBand1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.HorizontalLinePrimitive4})
        Me.Page1.Components.Clear()
        Me.Page1.Components.AddRange(New Stimulsoft.Report.Components.StiComponent() {Me.PageHeader1, Me.PageFooter1, Me.Text51, Me.Text65, Me.Text66, Me.Text78, Me.GroupHeader1, Me.Data1, Me.GroupFooter1, Me.GroupHeaderBand1, Me.DataBand1, Me.GroupFooterBand1, Me.FooterBand1, Me.StartPointPrimitive36, Me.StartPointPrimitive16, Me.StartPointPrimitive17, Me.StartPointPrimitive20, Me.StartPointPrimitive21, Me.StartPointPrimitive22, Me.StartPointPrimitive23, Me.StartPointPrimitive24, Me.StartPointPrimitive25, Me.StartPointPrimitive26, Me.VerticalLine17, Me.VerticalLine18, Me.VerticalLine20, Me.VerticalLine21, Me.VerticalLine23, Me.VerticalLine1, Me.VerticalLine2, Me.VerticalLine4, Me.EndPointPrimitive28, Me.VerticalLine29, Me.VerticalLine31, Me.VerticalLine32, Me.VerticalLinePrimitive1, Me.VerticalLinePrimitive2, Me.VerticalLinePrimitive3, Me.VerticalLinePrimitive5, Me.VerticalLinePrimitive7, Me.VerticalLinePrimitive15, Me.VerticalLinePrimitive4, Me.VerticalLinePrimitive6, Me.VerticalLinePrimitive8, Me.EndPointPrimitive22, Me.StartPointPrimitive30, Me.EndPointPrimitive24, Me.VerticalLinePrimitive10, Me.StartPointPrimitive32, Me.EndPointPrimitive26, Me.EndPointPrimitive19, Me.StartPointPrimitive19, Me.VerticalLinePrimitive9, Me.VerticalLinePrimitive11})
        Me.Pages.Clear()
        Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
        Me.wtbl.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DEN_CF", "DEN_CF", "DEN_CF", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("UM", "UM", "UM", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CONT_PROD", "CONT_PROD", "CONT_PROD", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_FACT", "NR_FACT", "NR_FACT", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_GEST", "ID_GEST", "ID_GEST", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA_FACT", "DATA_FACT", "DATA_FACT", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_CF", "ID_CF", "ID_CF", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ADAOS", "ADAOS", "ADAOS", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("DPRODUS", "DPRODUS", "DPRODUS", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DATA", "DATA", "DATA", GetType(System.DateTime)), New Stimulsoft.Report.Dictionary.StiDataColumn("P_TVA_I", "P_TVA_I", "P_TVA_I", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("GS_DEN", "GS_DEN", "GS_DEN", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("POZ", "POZ", "POZ", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENSOFER", "DENSOFER", "DENSOFER", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENINTOCFC", "DENINTOCFC", "DENINTOCFC", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NRMASINA", "NRMASINA", "NRMASINA", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("GESTIONAR", "GESTIONAR", "GESTIONAR", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TVAPZ", "TVAPZ", "TVAPZ", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENFC", "DENFC", "DENFC", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BZPZ", "BZPZ", "BZPZ", GetType(System.Decimal))})
        Me.DataSources.Add(Me.wtbl)
        Me.rec.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("P_TVA_I", "P_TVA_I", "P_TVA_I", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EAT", "PRET_EAT", "PRET_EAT", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_EA", "PRET_EA", "PRET_EA", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRET_I", "PRET_I", "PRET_I", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("CANTITATE", "CANTITATE", "CANTITATE", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("NR_DOC", "NR_DOC", "NR_DOC", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_PROD", "ID_PROD", "ID_PROD", GetType(System.Int64)), New Stimulsoft.Report.Dictionary.StiDataColumn("ADAOS", "ADAOS", "ADAOS", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("TVAPZ", "TVAPZ", "TVAPZ", GetType(System.Decimal)), New Stimulsoft.Report.Dictionary.StiDataColumn("BZPZ", "BZPZ", "BZPZ", GetType(System.Decimal))})
        Me.DataSources.Add(Me.rec)
    End Sub
End Class
