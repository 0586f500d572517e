Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region "CODEDOM Fields"
    ''' <summary>
    ''' Text13 is only styled here, so it has to be constructed before InitializeComponent2 runs.
    ''' Its number format prints two decimals with a "." separator, so 12.5 shows as "12.50".
    ''' </summary>
    Friend WithEvents Text13 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' Text15's text comes from the Text15__GetValue handler, because its type is Expression.
    ''' </summary>
    Friend WithEvents Text15 As Stimulsoft.Report.Components.StiText
    ''' <summary>
    ''' This line lies at y 0.45, just below Text15, which ends at 0.25 + 0.18 = 0.43. Its Guid is
    ''' Nothing, so no point primitive refers to it.
    ''' </summary>
    Friend WithEvents HorizontalLinePrimitive1 As Stimulsoft.Report.Components.StiHorizontalLinePrimitive
    ''' <summary>
    ''' The column rules stand at x 0.14, 1.76, 3.3, 3.65, 5.28 and 6.82. The rows starting near y
    ''' 2.46 and 2.72 use a height of 0.25, and the row at 3.25 uses 0.22. Moving one rule without
    ''' its row partners breaks the column edge.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive7 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive8 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive10 at x 0.14 runs from 2.46 to 2.46 + 0.25 = 2.71.
    ''' VerticalLinePrimitive9 at the same x starts at 2.73 and ends at 2.98.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive9 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive10 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive11 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive15 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive16 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive17 at x 10.7 covers y 1.94 to 2.51. VerticalLinePrimitive18 at the same
    ''' x covers 1.67 to 2.24, so the two overlap between 1.94 and 2.24.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive17 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive18 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive19 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive20, 21 and 22 all start at 2.44 with height 0.61, so they end at 3.05,
    ''' the y that their end points carry.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive20 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive21 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive22 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' Each vertical line that has a Guid is tied to its start and end points through
    ''' ReferenceToGuid, so changing that Guid detaches the points from the line. Pairs 31 to 38 sit
    ''' on the same spots as pairs 23 to 30 with start and end swapped.
    ''' </summary>
    Friend WithEvents StartPointPrimitive23 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' Each end point's y is its line's top plus its height. EndPointPrimitive23 sits at 1.93 +
    ''' 0.57 = 2.5 on VerticalLinePrimitive15, and EndPointPrimitive28 at 2.44 + 0.61 = 3.05 on
    ''' VerticalLinePrimitive20. The point rectangles have zero size, so only x and y matter when a
    ''' line is moved.
    ''' </summary>
    Friend WithEvents EndPointPrimitive23 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive24 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive24 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive25 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive25 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive26 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive26 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive27 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive27 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive28 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive28 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive29 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive29 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive30 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive30 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive31 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive31 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive32 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive32 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive33 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive33 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive34 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive34 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive35 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive35 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive36 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive36 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive37 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive37 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive38 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' Points 23 to 38 set their own Guid to Nothing, so nothing can refer to them by Guid.
    ''' </summary>
    Friend WithEvents EndPointPrimitive38 As Stimulsoft.Report.Components.StiEndPointPrimitive
    ''' <summary>
    ''' Pairs 15 to 22 repeat the positions of pairs 23 to 30 but carry their own Guids.
    ''' </summary>
    Friend WithEvents StartPointPrimitive15 As Stimulsoft.Report.Components.StiStartPointPrimitive
    ''' <summary>
    ''' StartPointPrimitive15 to EndPointPrimitive22 each get a Guid of their own as well as a
    ''' ReferenceToGuid to their line.
    ''' </summary>
    Friend WithEvents EndPointPrimitive15 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive16 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive16 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive17 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive17 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive18 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive18 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive19 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive19 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive20 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive20 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive21 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive21 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents StartPointPrimitive22 As Stimulsoft.Report.Components.StiStartPointPrimitive
    Friend WithEvents EndPointPrimitive22 As Stimulsoft.Report.Components.StiEndPointPrimitive
    Friend WithEvents VerticalLinePrimitive23 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive24 is 0.26 tall rather than 0.25, so from 2.46 it ends at 2.72.
    ''' VerticalLinePrimitive25 below it at x 6.82 starts at 2.73.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive24 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive25 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive26 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive27 at x 5.28 covers only the row from 2.72 to 2.97 among the lines set
    ''' up here.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive27 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' VerticalLinePrimitive12, 13, 14, 1, 2 and 3 make up the row that starts at 3.25 or 3.26,
    ''' each 0.22 tall. There is one line at each of x 6.82, 3.65, 5.28, 3.3, 1.76 and 0.14, and
    ''' each ends at 3.47 or 3.48.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive12 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive13 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive14 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive1 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    Friend WithEvents VerticalLinePrimitive2 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
    ''' <summary>
    ''' InitializeComponent2 first builds each component, then sets the page watermark and printer
    ''' settings, and then assigns Page and Parent band by band. Text13, Text15 and
    ''' HorizontalLinePrimitive1 go into GroupFooterBand1, while the vertical lines and point
    ''' primitives get Page1 as their Parent. The method ends by calling InitializeComponent3, so
    ''' that call must stay last.
    ''' </summary>
    Friend WithEvents VerticalLinePrimitive3 As Stimulsoft.Report.Components.StiVerticalLinePrimitive
#End Region 'CODEDOM Fields

    Public Sub InitializeComponent2()

        '
        'Text13
        '
        Me.Text13.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text13.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text13.Interaction = Nothing
        Me.Text13.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text13.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text13.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, False, False, " ")
        Me.Text13.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text15
        '
        Me.Text15 = New Stimulsoft.Report.Components.StiText
        Me.Text15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.25, 1.09, 0.18)
        Me.Text15.Guid = "52f4833dee9a4c9e9b69ce72a05758ca"
        Me.Text15.Name = "Text15"
        AddHandler Me.Text15.GetValue, AddressOf Me.Text15__GetValue
        Me.Text15.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text15.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text15.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text15.Interaction = Nothing
        Me.Text15.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text15.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text15.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)

        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 0.45, 6.72, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Guid = Nothing
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.GroupFooterBand1.Guid = Nothing
        Me.GroupFooterBand1.Interaction = Nothing

        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.76, 2.72, 0.01, 0.25)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "c8470409833145f084cef06b2094ed23"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.3, 2.72, 0.01, 0.25)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "78017929854a45658b74461df8d40b03"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 2.73, 0.01, 0.25)
        Me.VerticalLinePrimitive9.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive9.Guid = "73b59127ea1e4f95ac1e6862e59030be"
        Me.VerticalLinePrimitive9.Name = "VerticalLinePrimitive9"
        Me.VerticalLinePrimitive9.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive9.Interaction = Nothing
        Me.VerticalLinePrimitive9.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive10
        '
        Me.VerticalLinePrimitive10 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 2.46, 0.01, 0.25)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "4ca7331bfcf944e8b00a96d7726b2ecd"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.3, 2.47, 0.01, 0.25)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "fcf21abf82d2402aab3ca8650ec619eb"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 1.93, 0.01, 0.57)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "3c7dc7e273534fdf8e5b2241f2e0647c"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.93, 0.01, 0.57)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive16.Guid = "f71fa59980a94e9ba4dee616fa49b550"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.94, 0.01, 0.57)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "712d0db31faf44e1bf965f147b8551d2"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.67, 0.01, 0.57)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "3ef9b3b3f3d74585999eb887f0bd847a"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.68, 0.01, 0.57)
        Me.VerticalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive19.Guid = "2761be9db75447e7bb35b04eeba944bf"
        Me.VerticalLinePrimitive19.Name = "VerticalLinePrimitive19"
        Me.VerticalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive19.Interaction = Nothing
        Me.VerticalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive20
        '
        Me.VerticalLinePrimitive20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 2.44, 0.01, 0.61)
        Me.VerticalLinePrimitive20.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive20.Guid = "ad35bf61ef6b427fac51892c508ad080"
        Me.VerticalLinePrimitive20.Name = "VerticalLinePrimitive20"
        Me.VerticalLinePrimitive20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive20.Interaction = Nothing
        Me.VerticalLinePrimitive20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive21
        '
        Me.VerticalLinePrimitive21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.44, 0.01, 0.61)
        Me.VerticalLinePrimitive21.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive21.Guid = "4f166063e9ee40ceb1a50ca2832d8f88"
        Me.VerticalLinePrimitive21.Name = "VerticalLinePrimitive21"
        Me.VerticalLinePrimitive21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive21.Interaction = Nothing
        Me.VerticalLinePrimitive21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive22
        '
        Me.VerticalLinePrimitive22 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.44, 0.01, 0.61)
        Me.VerticalLinePrimitive22.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive22.Guid = "a44905b9f9124fb0906e95575a808466"
        Me.VerticalLinePrimitive22.Name = "VerticalLinePrimitive22"
        Me.VerticalLinePrimitive22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive22.Interaction = Nothing
        Me.VerticalLinePrimitive22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive23
        '
        Me.StartPointPrimitive23 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 1.93, 0, 0)
        Me.StartPointPrimitive23.Name = "StartPointPrimitive23"
        Me.StartPointPrimitive23.ReferenceToGuid = "3c7dc7e273534fdf8e5b2241f2e0647c"
        Me.StartPointPrimitive23.Guid = Nothing
        Me.StartPointPrimitive23.Interaction = Nothing
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 2.5, 0, 0)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "3c7dc7e273534fdf8e5b2241f2e0647c"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        '
        'StartPointPrimitive24
        '
        Me.StartPointPrimitive24 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.93, 0, 0)
        Me.StartPointPrimitive24.Name = "StartPointPrimitive24"
        Me.StartPointPrimitive24.ReferenceToGuid = "f71fa59980a94e9ba4dee616fa49b550"
        Me.StartPointPrimitive24.Guid = Nothing
        Me.StartPointPrimitive24.Interaction = Nothing
        '
        'EndPointPrimitive24
        '
        Me.EndPointPrimitive24 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.5, 0, 0)
        Me.EndPointPrimitive24.Name = "EndPointPrimitive24"
        Me.EndPointPrimitive24.ReferenceToGuid = "f71fa59980a94e9ba4dee616fa49b550"
        Me.EndPointPrimitive24.Guid = Nothing
        Me.EndPointPrimitive24.Interaction = Nothing
        '
        'StartPointPrimitive25
        '
        Me.StartPointPrimitive25 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.94, 0, 0)
        Me.StartPointPrimitive25.Name = "StartPointPrimitive25"
        Me.StartPointPrimitive25.ReferenceToGuid = "712d0db31faf44e1bf965f147b8551d2"
        Me.StartPointPrimitive25.Guid = Nothing
        Me.StartPointPrimitive25.Interaction = Nothing
        '
        'EndPointPrimitive25
        '
        Me.EndPointPrimitive25 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.51, 0, 0)
        Me.EndPointPrimitive25.Name = "EndPointPrimitive25"
        Me.EndPointPrimitive25.ReferenceToGuid = "712d0db31faf44e1bf965f147b8551d2"
        Me.EndPointPrimitive25.Guid = Nothing
        Me.EndPointPrimitive25.Interaction = Nothing
        '
        'StartPointPrimitive26
        '
        Me.StartPointPrimitive26 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.67, 0, 0)
        Me.StartPointPrimitive26.Name = "StartPointPrimitive26"
        Me.StartPointPrimitive26.ReferenceToGuid = "3ef9b3b3f3d74585999eb887f0bd847a"
        Me.StartPointPrimitive26.Guid = Nothing
        Me.StartPointPrimitive26.Interaction = Nothing
        '
        'EndPointPrimitive26
        '
        Me.EndPointPrimitive26 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.24, 0, 0)
        Me.EndPointPrimitive26.Name = "EndPointPrimitive26"
        Me.EndPointPrimitive26.ReferenceToGuid = "3ef9b3b3f3d74585999eb887f0bd847a"
        Me.EndPointPrimitive26.Guid = Nothing
        Me.EndPointPrimitive26.Interaction = Nothing
        '
        'StartPointPrimitive27
        '
        Me.StartPointPrimitive27 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.68, 0, 0)
        Me.StartPointPrimitive27.Name = "StartPointPrimitive27"
        Me.StartPointPrimitive27.ReferenceToGuid = "2761be9db75447e7bb35b04eeba944bf"
        Me.StartPointPrimitive27.Guid = Nothing
        Me.StartPointPrimitive27.Interaction = Nothing
        '
        'EndPointPrimitive27
        '
        Me.EndPointPrimitive27 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.25, 0, 0)
        Me.EndPointPrimitive27.Name = "EndPointPrimitive27"
        Me.EndPointPrimitive27.ReferenceToGuid = "2761be9db75447e7bb35b04eeba944bf"
        Me.EndPointPrimitive27.Guid = Nothing
        Me.EndPointPrimitive27.Interaction = Nothing
        '
        'StartPointPrimitive28
        '
        Me.StartPointPrimitive28 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 2.44, 0, 0)
        Me.StartPointPrimitive28.Name = "StartPointPrimitive28"
        Me.StartPointPrimitive28.ReferenceToGuid = "ad35bf61ef6b427fac51892c508ad080"
        Me.StartPointPrimitive28.Guid = Nothing
        Me.StartPointPrimitive28.Interaction = Nothing
        '
        'EndPointPrimitive28
        '
        Me.EndPointPrimitive28 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 3.05, 0, 0)
        Me.EndPointPrimitive28.Name = "EndPointPrimitive28"
        Me.EndPointPrimitive28.ReferenceToGuid = "ad35bf61ef6b427fac51892c508ad080"
        Me.EndPointPrimitive28.Guid = Nothing
        Me.EndPointPrimitive28.Interaction = Nothing
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.44, 0, 0)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "4f166063e9ee40ceb1a50ca2832d8f88"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 3.05, 0, 0)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "4f166063e9ee40ceb1a50ca2832d8f88"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'StartPointPrimitive30
        '
        Me.StartPointPrimitive30 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.44, 0, 0)
        Me.StartPointPrimitive30.Name = "StartPointPrimitive30"
        Me.StartPointPrimitive30.ReferenceToGuid = "a44905b9f9124fb0906e95575a808466"
        Me.StartPointPrimitive30.Guid = Nothing
        Me.StartPointPrimitive30.Interaction = Nothing
        '
        'EndPointPrimitive30
        '
        Me.EndPointPrimitive30 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 3.05, 0, 0)
        Me.EndPointPrimitive30.Name = "EndPointPrimitive30"
        Me.EndPointPrimitive30.ReferenceToGuid = "a44905b9f9124fb0906e95575a808466"
        Me.EndPointPrimitive30.Guid = Nothing
        Me.EndPointPrimitive30.Interaction = Nothing

        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 2.5, 0, 0)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "3c7dc7e273534fdf8e5b2241f2e0647c"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 1.93, 0, 0)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "3c7dc7e273534fdf8e5b2241f2e0647c"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive32
        '
        Me.StartPointPrimitive32 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.5, 0, 0)
        Me.StartPointPrimitive32.Name = "StartPointPrimitive32"
        Me.StartPointPrimitive32.ReferenceToGuid = "f71fa59980a94e9ba4dee616fa49b550"
        Me.StartPointPrimitive32.Guid = Nothing
        Me.StartPointPrimitive32.Interaction = Nothing
        '
        'EndPointPrimitive32
        '
        Me.EndPointPrimitive32 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive32.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.93, 0, 0)
        Me.EndPointPrimitive32.Name = "EndPointPrimitive32"
        Me.EndPointPrimitive32.ReferenceToGuid = "f71fa59980a94e9ba4dee616fa49b550"
        Me.EndPointPrimitive32.Guid = Nothing
        Me.EndPointPrimitive32.Interaction = Nothing
        '
        'StartPointPrimitive33
        '
        Me.StartPointPrimitive33 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.51, 0, 0)
        Me.StartPointPrimitive33.Name = "StartPointPrimitive33"
        Me.StartPointPrimitive33.ReferenceToGuid = "712d0db31faf44e1bf965f147b8551d2"
        Me.StartPointPrimitive33.Guid = Nothing
        Me.StartPointPrimitive33.Interaction = Nothing
        '
        'EndPointPrimitive33
        '
        Me.EndPointPrimitive33 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive33.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.94, 0, 0)
        Me.EndPointPrimitive33.Name = "EndPointPrimitive33"
        Me.EndPointPrimitive33.ReferenceToGuid = "712d0db31faf44e1bf965f147b8551d2"
        Me.EndPointPrimitive33.Guid = Nothing
        Me.EndPointPrimitive33.Interaction = Nothing
        '
        'StartPointPrimitive34
        '
        Me.StartPointPrimitive34 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.24, 0, 0)
        Me.StartPointPrimitive34.Name = "StartPointPrimitive34"
        Me.StartPointPrimitive34.ReferenceToGuid = "3ef9b3b3f3d74585999eb887f0bd847a"
        Me.StartPointPrimitive34.Guid = Nothing
        Me.StartPointPrimitive34.Interaction = Nothing
        '
        'EndPointPrimitive34
        '
        Me.EndPointPrimitive34 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive34.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.67, 0, 0)
        Me.EndPointPrimitive34.Name = "EndPointPrimitive34"
        Me.EndPointPrimitive34.ReferenceToGuid = "3ef9b3b3f3d74585999eb887f0bd847a"
        Me.EndPointPrimitive34.Guid = Nothing
        Me.EndPointPrimitive34.Interaction = Nothing
        '
        'StartPointPrimitive35
        '
        Me.StartPointPrimitive35 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.25, 0, 0)
        Me.StartPointPrimitive35.Name = "StartPointPrimitive35"
        Me.StartPointPrimitive35.ReferenceToGuid = "2761be9db75447e7bb35b04eeba944bf"
        Me.StartPointPrimitive35.Guid = Nothing
        Me.StartPointPrimitive35.Interaction = Nothing
        '
        'EndPointPrimitive35
        '
        Me.EndPointPrimitive35 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.68, 0, 0)
        Me.EndPointPrimitive35.Name = "EndPointPrimitive35"
        Me.EndPointPrimitive35.ReferenceToGuid = "2761be9db75447e7bb35b04eeba944bf"
        Me.EndPointPrimitive35.Guid = Nothing
        Me.EndPointPrimitive35.Interaction = Nothing
        '
        'StartPointPrimitive36
        '
        Me.StartPointPrimitive36 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 3.05, 0, 0)
        Me.StartPointPrimitive36.Name = "StartPointPrimitive36"
        Me.StartPointPrimitive36.ReferenceToGuid = "ad35bf61ef6b427fac51892c508ad080"
        Me.StartPointPrimitive36.Guid = Nothing
        Me.StartPointPrimitive36.Interaction = Nothing
        '
        'EndPointPrimitive36
        '
        Me.EndPointPrimitive36 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 2.44, 0, 0)
        Me.EndPointPrimitive36.Name = "EndPointPrimitive36"
        Me.EndPointPrimitive36.ReferenceToGuid = "ad35bf61ef6b427fac51892c508ad080"
        Me.EndPointPrimitive36.Guid = Nothing
        Me.EndPointPrimitive36.Interaction = Nothing
        '
        'StartPointPrimitive37
        '
        Me.StartPointPrimitive37 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 3.05, 0, 0)
        Me.StartPointPrimitive37.Name = "StartPointPrimitive37"
        Me.StartPointPrimitive37.ReferenceToGuid = "4f166063e9ee40ceb1a50ca2832d8f88"
        Me.StartPointPrimitive37.Guid = Nothing
        Me.StartPointPrimitive37.Interaction = Nothing
        '
        'EndPointPrimitive37
        '
        Me.EndPointPrimitive37 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive37.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.44, 0, 0)
        Me.EndPointPrimitive37.Name = "EndPointPrimitive37"
        Me.EndPointPrimitive37.ReferenceToGuid = "4f166063e9ee40ceb1a50ca2832d8f88"
        Me.EndPointPrimitive37.Guid = Nothing
        Me.EndPointPrimitive37.Interaction = Nothing
        '
        'StartPointPrimitive38
        '
        Me.StartPointPrimitive38 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 3.05, 0, 0)
        Me.StartPointPrimitive38.Name = "StartPointPrimitive38"
        Me.StartPointPrimitive38.ReferenceToGuid = "a44905b9f9124fb0906e95575a808466"
        Me.StartPointPrimitive38.Guid = Nothing
        Me.StartPointPrimitive38.Interaction = Nothing
        '
        'EndPointPrimitive38
        '
        Me.EndPointPrimitive38 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive38.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.44, 0, 0)
        Me.EndPointPrimitive38.Name = "EndPointPrimitive38"
        Me.EndPointPrimitive38.ReferenceToGuid = "a44905b9f9124fb0906e95575a808466"
        Me.EndPointPrimitive38.Guid = Nothing
        Me.EndPointPrimitive38.Interaction = Nothing
        '
        'StartPointPrimitive15
        '
        Me.StartPointPrimitive15 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 1.93, 0, 0)
        Me.StartPointPrimitive15.Guid = "ae39a99ff9e546139b55c42442065a95"
        Me.StartPointPrimitive15.Name = "StartPointPrimitive15"
        Me.StartPointPrimitive15.ReferenceToGuid = "3c7dc7e273534fdf8e5b2241f2e0647c"
        Me.StartPointPrimitive15.Interaction = Nothing
        '
        'EndPointPrimitive15
        '
        Me.EndPointPrimitive15 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 2.5, 0, 0)
        Me.EndPointPrimitive15.Guid = "7eb5df931e954af4b47492891dd17c72"
        Me.EndPointPrimitive15.Name = "EndPointPrimitive15"
        Me.EndPointPrimitive15.ReferenceToGuid = "3c7dc7e273534fdf8e5b2241f2e0647c"
        Me.EndPointPrimitive15.Interaction = Nothing
        '
        'StartPointPrimitive16
        '
        Me.StartPointPrimitive16 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.93, 0, 0)
        Me.StartPointPrimitive16.Guid = "4a67d900c2e8429a84ab0654e298f19c"
        Me.StartPointPrimitive16.Name = "StartPointPrimitive16"
        Me.StartPointPrimitive16.ReferenceToGuid = "f71fa59980a94e9ba4dee616fa49b550"
        Me.StartPointPrimitive16.Interaction = Nothing
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.5, 0, 0)
        Me.EndPointPrimitive16.Guid = "a171239e4ba94fa0b7f0a5950778aa20"
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "f71fa59980a94e9ba4dee616fa49b550"
        Me.EndPointPrimitive16.Interaction = Nothing
        '
        'StartPointPrimitive17
        '
        Me.StartPointPrimitive17 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.94, 0, 0)
        Me.StartPointPrimitive17.Guid = "cc583a039b31460c9578be44d0793858"
        Me.StartPointPrimitive17.Name = "StartPointPrimitive17"
        Me.StartPointPrimitive17.ReferenceToGuid = "712d0db31faf44e1bf965f147b8551d2"
        Me.StartPointPrimitive17.Interaction = Nothing
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.51, 0, 0)
        Me.EndPointPrimitive17.Guid = "d3d137415c1f489181d705b87dc7c610"
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "712d0db31faf44e1bf965f147b8551d2"
        Me.EndPointPrimitive17.Interaction = Nothing
        '
        'StartPointPrimitive18
        '
        Me.StartPointPrimitive18 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 1.67, 0, 0)
        Me.StartPointPrimitive18.Guid = "3d6041c87f1e4713913b60479e5e96f8"
        Me.StartPointPrimitive18.Name = "StartPointPrimitive18"
        Me.StartPointPrimitive18.ReferenceToGuid = "3ef9b3b3f3d74585999eb887f0bd847a"
        Me.StartPointPrimitive18.Interaction = Nothing
        '
        'EndPointPrimitive18
        '
        Me.EndPointPrimitive18 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.24, 0, 0)
        Me.EndPointPrimitive18.Guid = "7882995441564fc7b8c4d659cd48cb03"
        Me.EndPointPrimitive18.Name = "EndPointPrimitive18"
        Me.EndPointPrimitive18.ReferenceToGuid = "3ef9b3b3f3d74585999eb887f0bd847a"
        Me.EndPointPrimitive18.Interaction = Nothing
        '
        'StartPointPrimitive19
        '
        Me.StartPointPrimitive19 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 1.68, 0, 0)
        Me.StartPointPrimitive19.Guid = "960014ec17c04bd28a6dba719d6825c0"
        Me.StartPointPrimitive19.Name = "StartPointPrimitive19"
        Me.StartPointPrimitive19.ReferenceToGuid = "2761be9db75447e7bb35b04eeba944bf"
        Me.StartPointPrimitive19.Interaction = Nothing
        '
        'EndPointPrimitive19
        '
        Me.EndPointPrimitive19 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.25, 0, 0)
        Me.EndPointPrimitive19.Guid = "db2d0b66a98c46728b2337ca2993935e"
        Me.EndPointPrimitive19.Name = "EndPointPrimitive19"
        Me.EndPointPrimitive19.ReferenceToGuid = "2761be9db75447e7bb35b04eeba944bf"
        Me.EndPointPrimitive19.Interaction = Nothing
        '
        'StartPointPrimitive20
        '
        Me.StartPointPrimitive20 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 2.44, 0, 0)
        Me.StartPointPrimitive20.Guid = "97d8cd7b5b7a4fd3959560705d4c535b"
        Me.StartPointPrimitive20.Name = "StartPointPrimitive20"
        Me.StartPointPrimitive20.ReferenceToGuid = "ad35bf61ef6b427fac51892c508ad080"
        Me.StartPointPrimitive20.Interaction = Nothing
        '
        'EndPointPrimitive20
        '
        Me.EndPointPrimitive20 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(12.32, 3.05, 0, 0)
        Me.EndPointPrimitive20.Guid = "f5b673a90dda46ab93a07ea53021ee09"
        Me.EndPointPrimitive20.Name = "EndPointPrimitive20"
        Me.EndPointPrimitive20.ReferenceToGuid = "ad35bf61ef6b427fac51892c508ad080"
        Me.EndPointPrimitive20.Interaction = Nothing
        '
        'StartPointPrimitive21
        '
        Me.StartPointPrimitive21 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 2.44, 0, 0)
        Me.StartPointPrimitive21.Guid = "2202b22f1f3942c69224906b29360a2c"
        Me.StartPointPrimitive21.Name = "StartPointPrimitive21"
        Me.StartPointPrimitive21.ReferenceToGuid = "4f166063e9ee40ceb1a50ca2832d8f88"
        Me.StartPointPrimitive21.Interaction = Nothing
        '
        'EndPointPrimitive21
        '
        Me.EndPointPrimitive21 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(13.86, 3.05, 0, 0)
        Me.EndPointPrimitive21.Guid = "c76b3b6fb4d545a0acd0af2b557c2d44"
        Me.EndPointPrimitive21.Name = "EndPointPrimitive21"
        Me.EndPointPrimitive21.ReferenceToGuid = "4f166063e9ee40ceb1a50ca2832d8f88"
        Me.EndPointPrimitive21.Interaction = Nothing
        '
        'StartPointPrimitive22
        '
        Me.StartPointPrimitive22 = New Stimulsoft.Report.Components.StiStartPointPrimitive
        Me.StartPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 2.44, 0, 0)
        Me.StartPointPrimitive22.Guid = "b8ee75279b1a499194bf96642f44f7e5"
        Me.StartPointPrimitive22.Name = "StartPointPrimitive22"
        Me.StartPointPrimitive22.ReferenceToGuid = "a44905b9f9124fb0906e95575a808466"
        Me.StartPointPrimitive22.Interaction = Nothing
        '
        'EndPointPrimitive22
        '
        Me.EndPointPrimitive22 = New Stimulsoft.Report.Components.StiEndPointPrimitive
        Me.EndPointPrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.7, 3.05, 0, 0)
        Me.EndPointPrimitive22.Guid = "9cec87bc95254f7d84f25b0d645f66cf"
        Me.EndPointPrimitive22.Name = "EndPointPrimitive22"
        Me.EndPointPrimitive22.ReferenceToGuid = "a44905b9f9124fb0906e95575a808466"
        Me.EndPointPrimitive22.Interaction = Nothing
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.65, 2.47, 0.01, 0.25)
        Me.VerticalLinePrimitive23.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive23.Guid = "37b907062abf4ec48c15319f587d5f57"
        Me.VerticalLinePrimitive23.Name = "VerticalLinePrimitive23"
        Me.VerticalLinePrimitive23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive23.Interaction = Nothing
        Me.VerticalLinePrimitive23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.82, 2.46, 0.01, 0.26)
        Me.VerticalLinePrimitive24.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive24.Guid = "ecc4e77d8550407bba4a2c1a8ace3b08"
        Me.VerticalLinePrimitive24.Name = "VerticalLinePrimitive24"
        Me.VerticalLinePrimitive24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive24.Interaction = Nothing
        Me.VerticalLinePrimitive24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.82, 2.73, 0.01, 0.25)
        Me.VerticalLinePrimitive25.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive25.Guid = "8cc50d9054bf48b79de91c98ed4dd23c"
        Me.VerticalLinePrimitive25.Name = "VerticalLinePrimitive25"
        Me.VerticalLinePrimitive25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive25.Interaction = Nothing
        Me.VerticalLinePrimitive25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.65, 2.72, 0.01, 0.25)
        Me.VerticalLinePrimitive26.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive26.Guid = "a5e7743367b14dcc8a504b30ece4475d"
        Me.VerticalLinePrimitive26.Name = "VerticalLinePrimitive26"
        Me.VerticalLinePrimitive26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive26.Interaction = Nothing
        Me.VerticalLinePrimitive26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive27
        '
        Me.VerticalLinePrimitive27 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.28, 2.72, 0.01, 0.25)
        Me.VerticalLinePrimitive27.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive27.Guid = "e1c346593da74d678e818d27453e1199"
        Me.VerticalLinePrimitive27.Name = "VerticalLinePrimitive27"
        Me.VerticalLinePrimitive27.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive27.Interaction = Nothing
        Me.VerticalLinePrimitive27.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.82, 3.26, 0.01, 0.22)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "b8b2e05862c84569b82a1cc14ed12fe7"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.65, 3.25, 0.01, 0.22)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "67d85325467a4d6abb915c2d251b6e72"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.28, 3.25, 0.01, 0.22)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "18c979ca4a7245bdbac096288dfaaa11"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.3, 3.26, 0.01, 0.22)
        Me.VerticalLinePrimitive1.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive1.Guid = "420041334e8443148bed3d1b7e7eb788"
        Me.VerticalLinePrimitive1.Name = "VerticalLinePrimitive1"
        Me.VerticalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive1.Interaction = Nothing
        Me.VerticalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.76, 3.25, 0.01, 0.22)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "5d6c77aa1c864402a4db21862a34cfb4"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 3.26, 0.01, 0.22)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "e6f0b17dfc0848f3a1d073ab3cd01e14"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)

        Me.Page1.ExcelSheetValue = Nothing
        Me.Page1.Interaction = Nothing
        Me.Page1.Margins = New Stimulsoft.Report.Components.StiMargins(0.39, 0.39, 0.39, 0.39)
        '
        'Page1_Watermark
        '
        Me.Page1_Watermark = New Stimulsoft.Report.Components.StiWatermark
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 75)
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer)))
        '
        'Report_PrinterSettings
        '
        Me.Report_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        '
        'Report
        '
        Me.PrinterSettings = Me.Report_PrinterSettings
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
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text27.Page = Me.Page1
        Me.Text27.Parent = Me.ReportTitle1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.ReportTitle1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.ReportTitle1
        Me.Text6.Page = Me.Page1
        Me.Text6.Parent = Me.ReportTitle1
        Me.Text10.Page = Me.Page1
        Me.Text10.Parent = Me.ReportTitle1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.ReportTitle1
        '
        'PageFooter1
        '
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text44.Page = Me.Page1
        Me.Text44.Parent = Me.PageFooter1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageFooter1
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Page = Me.Page1
        Me.GroupHeaderBand1.Parent = Me.Page1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.GroupHeaderBand1
        '
        'DataBand1
        '
        Me.DataBand1.Page = Me.Page1
        Me.DataBand1.Parent = Me.Page1
        '
        'Panel1
        '
        Me.Panel1.Page = Me.Page1
        Me.Panel1.Parent = Me.DataBand1
        '
        'HeaderBand1
        '
        Me.HeaderBand1.Page = Me.Page1
        Me.HeaderBand1.Parent = Me.Panel1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.HeaderBand1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.HeaderBand1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.HeaderBand1
        Me.HorizontalLinePrimitive5.Page = Me.Page1
        Me.HorizontalLinePrimitive5.Parent = Me.HeaderBand1
        Me.HorizontalLinePrimitive6.Page = Me.Page1
        Me.HorizontalLinePrimitive6.Parent = Me.HeaderBand1
        Me.StartPointPrimitive7.Page = Me.Page1
        Me.StartPointPrimitive7.Parent = Me.HeaderBand1
        Me.EndPointPrimitive7.Page = Me.Page1
        Me.EndPointPrimitive7.Parent = Me.HeaderBand1
        Me.HorizontalLinePrimitive7.Page = Me.Page1
        Me.HorizontalLinePrimitive7.Parent = Me.HeaderBand1
        Me.StartPointPrimitive8.Page = Me.Page1
        Me.StartPointPrimitive8.Parent = Me.HeaderBand1
        Me.EndPointPrimitive8.Page = Me.Page1
        Me.EndPointPrimitive8.Parent = Me.HeaderBand1
        Me.StartPointPrimitive9.Page = Me.Page1
        Me.StartPointPrimitive9.Parent = Me.HeaderBand1
        Me.EndPointPrimitive9.Page = Me.Page1
        Me.EndPointPrimitive9.Parent = Me.HeaderBand1
        Me.StartPointPrimitive10.Page = Me.Page1
        Me.StartPointPrimitive10.Parent = Me.HeaderBand1
        Me.EndPointPrimitive10.Page = Me.Page1
        Me.EndPointPrimitive10.Parent = Me.HeaderBand1
        Me.StartPointPrimitive11.Page = Me.Page1
        Me.StartPointPrimitive11.Parent = Me.HeaderBand1
        Me.EndPointPrimitive11.Page = Me.Page1
        Me.EndPointPrimitive11.Parent = Me.HeaderBand1
        '
        'DataBand3
        '
        Me.DataBand3.Page = Me.Page1
        Me.DataBand3.Parent = Me.Panel1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.DataBand3
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.DataBand3
        Me.HorizontalLinePrimitive8.Page = Me.Page1
        Me.HorizontalLinePrimitive8.Parent = Me.DataBand3
        Me.StartPointPrimitive1.Page = Me.Page1
        Me.StartPointPrimitive1.Parent = Me.DataBand3
        Me.EndPointPrimitive1.Page = Me.Page1
        Me.EndPointPrimitive1.Parent = Me.DataBand3
        Me.StartPointPrimitive2.Page = Me.Page1
        Me.StartPointPrimitive2.Parent = Me.DataBand3
        Me.EndPointPrimitive2.Page = Me.Page1
        Me.EndPointPrimitive2.Parent = Me.DataBand3
        Me.StartPointPrimitive3.Page = Me.Page1
        Me.StartPointPrimitive3.Parent = Me.DataBand3
        Me.EndPointPrimitive3.Page = Me.Page1
        Me.EndPointPrimitive3.Parent = Me.DataBand3
        '
        'Panel2
        '
        Me.Panel2.Page = Me.Page1
        Me.Panel2.Parent = Me.DataBand1
        '
        'HeaderBand3
        '
        Me.HeaderBand3.Page = Me.Page1
        Me.HeaderBand3.Parent = Me.Panel2
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.HeaderBand3
        Me.Text7.Page = Me.Page1
        Me.Text7.Parent = Me.HeaderBand3
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.HeaderBand3
        Me.StartPointPrimitive40.Page = Me.Page1
        Me.StartPointPrimitive40.Parent = Me.HeaderBand3
        Me.EndPointPrimitive40.Page = Me.Page1
        Me.EndPointPrimitive40.Parent = Me.HeaderBand3
        Me.StartPointPrimitive41.Page = Me.Page1
        Me.StartPointPrimitive41.Parent = Me.HeaderBand3
        Me.EndPointPrimitive41.Page = Me.Page1
        Me.EndPointPrimitive41.Parent = Me.HeaderBand3
        Me.StartPointPrimitive43.Page = Me.Page1
        Me.StartPointPrimitive43.Parent = Me.HeaderBand3
        Me.EndPointPrimitive43.Page = Me.Page1
        Me.EndPointPrimitive43.Parent = Me.HeaderBand3
        Me.HorizontalLinePrimitive9.Page = Me.Page1
        Me.HorizontalLinePrimitive9.Parent = Me.HeaderBand3
        Me.HorizontalLinePrimitive10.Page = Me.Page1
        Me.HorizontalLinePrimitive10.Parent = Me.HeaderBand3
        Me.HorizontalLinePrimitive11.Page = Me.Page1
        Me.HorizontalLinePrimitive11.Parent = Me.HeaderBand3
        Me.StartPointPrimitive39.Page = Me.Page1
        Me.StartPointPrimitive39.Parent = Me.HeaderBand3
        Me.EndPointPrimitive39.Page = Me.Page1
        Me.EndPointPrimitive39.Parent = Me.HeaderBand3
        Me.StartPointPrimitive42.Page = Me.Page1
        Me.StartPointPrimitive42.Parent = Me.HeaderBand3
        Me.EndPointPrimitive42.Page = Me.Page1
        Me.EndPointPrimitive42.Parent = Me.HeaderBand3
        '
        'DataBand4
        '
        Me.DataBand4.Page = Me.Page1
        Me.DataBand4.Parent = Me.Panel2
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.DataBand4
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.DataBand4
        Me.HorizontalLinePrimitive12.Page = Me.Page1
        Me.HorizontalLinePrimitive12.Parent = Me.DataBand4
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.DataBand4
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.DataBand4
        Me.StartPointPrimitive13.Page = Me.Page1
        Me.StartPointPrimitive13.Parent = Me.DataBand4
        Me.EndPointPrimitive13.Page = Me.Page1
        Me.EndPointPrimitive13.Parent = Me.DataBand4
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.DataBand4
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.DataBand4
        Me.Text9.Page = Me.Page1
        Me.Text9.Parent = Me.DataBand1
        Me.Text11.Page = Me.Page1
        Me.Text11.Parent = Me.DataBand1
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Page = Me.Page1
        Me.GroupFooterBand1.Parent = Me.Page1
        Me.Text8.Page = Me.Page1
        Me.Text8.Parent = Me.GroupFooterBand1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.GroupFooterBand1
        Me.Text20.Page = Me.Page1
        Me.Text20.Parent = Me.GroupFooterBand1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.GroupFooterBand1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.GroupFooterBand1
        Me.Text15.Page = Me.Page1
        Me.Text15.Parent = Me.GroupFooterBand1
        Me.HorizontalLinePrimitive1.Page = Me.Page1
        Me.HorizontalLinePrimitive1.Parent = Me.GroupFooterBand1
        Me.VerticalLinePrimitive7.Page = Me.Page1
        Me.VerticalLinePrimitive7.Parent = Me.Page1
        Me.VerticalLinePrimitive8.Page = Me.Page1
        Me.VerticalLinePrimitive8.Parent = Me.Page1
        Me.VerticalLinePrimitive9.Page = Me.Page1
        Me.VerticalLinePrimitive9.Parent = Me.Page1
        Me.VerticalLinePrimitive10.Page = Me.Page1
        Me.VerticalLinePrimitive10.Parent = Me.Page1
        Me.VerticalLinePrimitive11.Page = Me.Page1
        Me.VerticalLinePrimitive11.Parent = Me.Page1
        Me.VerticalLinePrimitive15.Page = Me.Page1
        Me.VerticalLinePrimitive15.Parent = Me.Page1
        Me.VerticalLinePrimitive16.Page = Me.Page1
        Me.VerticalLinePrimitive16.Parent = Me.Page1
        Me.VerticalLinePrimitive17.Page = Me.Page1
        Me.VerticalLinePrimitive17.Parent = Me.Page1
        Me.VerticalLinePrimitive18.Page = Me.Page1
        Me.VerticalLinePrimitive18.Parent = Me.Page1
        Me.VerticalLinePrimitive19.Page = Me.Page1
        Me.VerticalLinePrimitive19.Parent = Me.Page1
        Me.VerticalLinePrimitive20.Page = Me.Page1
        Me.VerticalLinePrimitive20.Parent = Me.Page1
        Me.VerticalLinePrimitive21.Page = Me.Page1
        Me.VerticalLinePrimitive21.Parent = Me.Page1
        Me.VerticalLinePrimitive22.Page = Me.Page1
        Me.VerticalLinePrimitive22.Parent = Me.Page1
        Me.StartPointPrimitive23.Page = Me.Page1
        Me.StartPointPrimitive23.Parent = Me.Page1
        Me.EndPointPrimitive23.Page = Me.Page1
        Me.EndPointPrimitive23.Parent = Me.Page1
        Me.StartPointPrimitive24.Page = Me.Page1
        Me.StartPointPrimitive24.Parent = Me.Page1
        Me.EndPointPrimitive24.Page = Me.Page1
        Me.EndPointPrimitive24.Parent = Me.Page1
        Me.StartPointPrimitive25.Page = Me.Page1
        Me.StartPointPrimitive25.Parent = Me.Page1
        Me.EndPointPrimitive25.Page = Me.Page1
        Me.EndPointPrimitive25.Parent = Me.Page1
        Me.StartPointPrimitive26.Page = Me.Page1
        Me.StartPointPrimitive26.Parent = Me.Page1
        Me.EndPointPrimitive26.Page = Me.Page1
        Me.EndPointPrimitive26.Parent = Me.Page1
        Me.StartPointPrimitive27.Page = Me.Page1
        Me.StartPointPrimitive27.Parent = Me.Page1
        Me.EndPointPrimitive27.Page = Me.Page1
        Me.EndPointPrimitive27.Parent = Me.Page1
        Me.StartPointPrimitive28.Page = Me.Page1
        Me.StartPointPrimitive28.Parent = Me.Page1
        Me.EndPointPrimitive28.Page = Me.Page1
        Me.EndPointPrimitive28.Parent = Me.Page1
        Me.StartPointPrimitive29.Page = Me.Page1
        Me.StartPointPrimitive29.Parent = Me.Page1
        Me.EndPointPrimitive29.Page = Me.Page1
        Me.EndPointPrimitive29.Parent = Me.Page1
        Me.StartPointPrimitive30.Page = Me.Page1
        Me.StartPointPrimitive30.Parent = Me.Page1
        Me.EndPointPrimitive30.Page = Me.Page1
        Me.EndPointPrimitive30.Parent = Me.Page1
        Me.StartPointPrimitive31.Page = Me.Page1
        Me.StartPointPrimitive31.Parent = Me.Page1
        Me.EndPointPrimitive31.Page = Me.Page1
        Me.EndPointPrimitive31.Parent = Me.Page1
        Me.StartPointPrimitive32.Page = Me.Page1
        Me.StartPointPrimitive32.Parent = Me.Page1
        Me.EndPointPrimitive32.Page = Me.Page1
        Me.EndPointPrimitive32.Parent = Me.Page1
        Me.StartPointPrimitive33.Page = Me.Page1
        Me.StartPointPrimitive33.Parent = Me.Page1
        Me.EndPointPrimitive33.Page = Me.Page1
        Me.EndPointPrimitive33.Parent = Me.Page1
        Me.StartPointPrimitive34.Page = Me.Page1
        Me.StartPointPrimitive34.Parent = Me.Page1
        Me.EndPointPrimitive34.Page = Me.Page1
        Me.EndPointPrimitive34.Parent = Me.Page1
        Me.StartPointPrimitive35.Page = Me.Page1
        Me.StartPointPrimitive35.Parent = Me.Page1
        Me.EndPointPrimitive35.Page = Me.Page1
        Me.EndPointPrimitive35.Parent = Me.Page1
        Me.StartPointPrimitive36.Page = Me.Page1
        Me.StartPointPrimitive36.Parent = Me.Page1
        Me.EndPointPrimitive36.Page = Me.Page1
        Me.EndPointPrimitive36.Parent = Me.Page1
        Me.StartPointPrimitive37.Page = Me.Page1
        Me.StartPointPrimitive37.Parent = Me.Page1
        Me.EndPointPrimitive37.Page = Me.Page1
        Me.EndPointPrimitive37.Parent = Me.Page1
        Me.StartPointPrimitive38.Page = Me.Page1
        Me.StartPointPrimitive38.Parent = Me.Page1
        Me.EndPointPrimitive38.Page = Me.Page1
        Me.EndPointPrimitive38.Parent = Me.Page1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.Page1
        Me.EndPointPrimitive15.Page = Me.Page1
        Me.EndPointPrimitive15.Parent = Me.Page1
        Me.StartPointPrimitive16.Page = Me.Page1
        InitializeComponent3()
    End Sub

End Class
