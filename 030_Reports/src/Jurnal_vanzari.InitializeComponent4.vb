Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Data
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.CrossTab
Imports Stimulsoft.Base.Drawing

Partial Public Class Jurnal_vanzari
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent4()
        '
        'Text76
        '
        Me.Text76 = New Stimulsoft.Report.Components.StiText
        Me.Text76.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.28, 0.15, 0.66, 0.15)
        Me.Text76.Guid = "6cf8beee5e3743db9f1afa496102d4c6"
        Me.Text76.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text76.Name = "Text76"
        AddHandler Me.Text76.GetValue, AddressOf Me.Text76__GetValue
        Me.Text76.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text76.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text76.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text76.Interaction = Nothing
        Me.Text76.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text76.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text76.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text76.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel1
        '
        Me.Panel1 = New Stimulsoft.Report.Components.StiPanel
        Me.Panel1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.91, -0.01, 0.66, 0.31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Panel1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.LightGray)
        '
        'Text110
        '
        Me.Text110 = New Stimulsoft.Report.Components.StiText
        Me.Text110.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0, 0.63, 0.15)
        Me.Text110.Guid = "559c8ada1ddb45ba8e8bb2f05c9a1f66"
        Me.Text110.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text110.Name = "Text110"
        AddHandler Me.Text110.GetValue, AddressOf Me.Text110__GetValue
        Me.Text110.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text110.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text110.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text110.Interaction = Nothing
        Me.Text110.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text110.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text110.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text110.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text67
        '
        Me.Text67 = New Stimulsoft.Report.Components.StiText
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.64, 0, 0.66, 0.15)
        Me.Text67.Guid = "95836c27ba9b4df78b9999b8d205f7a3"
        Me.Text67.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, AddressOf Me.Text67__GetValue
        Me.Text67.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text67.Interaction = Nothing
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text68
        '
        Me.Text68 = New Stimulsoft.Report.Components.StiText
        Me.Text68.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.64, 0.17, 0.66, 0.15)
        Me.Text68.Guid = "928798abef1e4a9f9f1b8657fcb714b8"
        Me.Text68.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text68.Name = "Text68"
        AddHandler Me.Text68.GetValue, AddressOf Me.Text68__GetValue
        Me.Text68.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text68.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text68.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text68.Interaction = Nothing
        Me.Text68.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text68.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text68.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text68.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text109
        '
        Me.Text109 = New Stimulsoft.Report.Components.StiText
        Me.Text109.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.15, 0.63, 0.15)
        Me.Text109.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text109.Name = "Text109"
        AddHandler Me.Text109.GetValue, AddressOf Me.Text109__GetValue
        Me.Text109.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text109.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text109.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text109.Guid = Nothing
        Me.Text109.Interaction = Nothing
        Me.Text109.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text109.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text109.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text109.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Panel1
        '
        Me.Panel1.Guid = Nothing
        Me.Panel1.Interaction = Nothing
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.Guid = Nothing
        Me.GroupFooterBand1.Interaction = Nothing
        '
        'GroupHeaderBand2
        '
        Me.GroupHeaderBand2 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeaderBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 4.67, 11.1, 0.11)
        AddHandler Me.GroupHeaderBand2.GetValue, AddressOf Me.GroupHeaderBand2__GetValue
        Me.GroupHeaderBand2.Guid = "c771cefaa2df418782b0876b84104605"
        Me.GroupHeaderBand2.Name = "GroupHeaderBand2"
        Me.GroupHeaderBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeaderBand2.Interaction = Nothing
        '
        'GroupHeaderBand3
        '
        Me.GroupHeaderBand3 = New Stimulsoft.Report.Components.StiGroupHeaderBand
        Me.GroupHeaderBand3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.08, 11.1, 0)
        AddHandler Me.GroupHeaderBand3.GetValue, AddressOf Me.GroupHeaderBand3__GetValue
        Me.GroupHeaderBand3.Guid = "1b8107bb16e543b689af332c44983781"
        Me.GroupHeaderBand3.Name = "GroupHeaderBand3"
        Me.GroupHeaderBand3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupHeaderBand3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.GroupHeaderBand3.Interaction = Nothing
        '
        'DataBand1
        '
        Me.DataBand1 = New Stimulsoft.Report.Components.StiDataBand
        Me.DataBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.38, 11.1, 0.18)
        Me.DataBand1.DataSourceName = "wtrec"
        Me.DataBand1.Guid = "e4a428aa0b664981853e1721f371defe"
        Me.DataBand1.Name = "DataBand1"
        Me.DataBand1.Sort = New String() {"ASC", "TOT", "ASC", "PROC"}
        AddHandler Me.DataBand1.GetFilter, AddressOf Me.DataBand1__GetFilter
        Me.DataBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.DataBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.DataBand1.BusinessObjectGuid = Nothing
        '
        'Text177
        '
        Me.Text177 = New Stimulsoft.Report.Components.StiText
        Me.Text177.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.02, 0.01, 3.04, 0.16)
        Me.Text177.Guid = "9018e833a3354ee8b480c29a0635e521"
        Me.Text177.Name = "Text177"
        AddHandler Me.Text177.GetValue, AddressOf Me.Text177__GetValue
        Me.Text177.Type = Stimulsoft.Report.Components.StiSystemTextType.DataColumn
        Me.Text177.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text177.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text177.Interaction = Nothing
        Me.Text177.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text177.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text177.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text178
        '
        Me.Text178 = New Stimulsoft.Report.Components.StiText
        Me.Text178.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.05, 0.01, 0.4, 0.16)
        AddHandler Me.Text178.BeforePrint, AddressOf Me.Text178_Conditions
        Me.Text178.Guid = "d76a1172768945c6a189a14c8e68dd8b"
        Me.Text178.Name = "Text178"
        AddHandler Me.Text178.GetValue, AddressOf Me.Text178__GetValue
        Me.Text178.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text178.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text178.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text178.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text178.Interaction = Nothing
        Me.Text178.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text178.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text178.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text179
        '
        Me.Text179 = New Stimulsoft.Report.Components.StiText
        Me.Text179.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.47, 0.01, 0.83, 0.16)
        Me.Text179.Guid = "b53a4d45248d4c79a5ab6145906f15f5"
        Me.Text179.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text179.Name = "Text179"
        AddHandler Me.Text179.GetValue, AddressOf Me.Text179__GetValue
        Me.Text179.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text179.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text179.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text179.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text179.Interaction = Nothing
        Me.Text179.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text179.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text179.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text179.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text175
        '
        Me.Text175 = New Stimulsoft.Report.Components.StiText
        Me.Text175.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.67, 0.02, 0.31, 0.16)
        AddHandler Me.Text175.BeforePrint, AddressOf Me.Text175_Conditions
        Me.Text175.Guid = "b299902f112f4d518e8fcab6f79fb521"
        Me.Text175.Name = "Text175"
        AddHandler Me.Text175.GetValue, AddressOf Me.Text175__GetValue
        Me.Text175.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text175.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text175.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text175.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text175.Interaction = Nothing
        Me.Text175.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text175.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text175.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text158
        '
        Me.Text158 = New Stimulsoft.Report.Components.StiText
        Me.Text158.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.97, 0.01, 0.83, 0.16)
        AddHandler Me.Text158.BeforePrint, AddressOf Me.Text158_Conditions
        Me.Text158.Guid = "4b1878c9839d4997b9c208fda452f91a"
        Me.Text158.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text158.Name = "Text158"
        AddHandler Me.Text158.GetValue, AddressOf Me.Text158__GetValue
        Me.Text158.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text158.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text158.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text158.Interaction = Nothing
        Me.Text158.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text158.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text158.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text158.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'DataBand1
        '
        Me.DataBand1.DataRelationName = Nothing
        Me.DataBand1.Interaction = Nothing
        Me.DataBand1.MasterComponent = Nothing
        '
        'GroupFooterBand3
        '
        Me.GroupFooterBand3 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooterBand3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 5.86, 11.1, 0.16)
        AddHandler Me.GroupFooterBand3.BeforePrint, AddressOf Me.GroupFooterBand3_Conditions
        Me.GroupFooterBand3.Guid = "bae162b0ac6142f98d265b6698db3346"
        Me.GroupFooterBand3.Name = "GroupFooterBand3"
        Me.GroupFooterBand3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text126
        '
        Me.Text126 = New Stimulsoft.Report.Components.StiText
        Me.Text126.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 0.03, 1.57, 0.16)
        Me.Text126.Guid = "1d011207ee39483c8ed64fcabd320b3d"
        Me.Text126.Name = "Text126"
        AddHandler Me.Text126.GetValue, AddressOf Me.Text126__GetValue
        Me.Text126.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text126.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text126.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text126.Interaction = Nothing
        Me.Text126.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text126.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text126.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text127
        '
        Me.Text127 = New Stimulsoft.Report.Components.StiText
        Me.Text127.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.96, 0.01, 0.83, 0.16)
        Me.Text127.Guid = "eba21e355dae4868b32da36662ac915d"
        Me.Text127.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text127.Name = "Text127"
        AddHandler Me.Text127.GetValue, AddressOf Me.Text127__GetValue
        Me.Text127.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text127.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text127.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text127.Interaction = Nothing
        Me.Text127.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text127.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text127.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text127.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text128
        '
        Me.Text128 = New Stimulsoft.Report.Components.StiText
        Me.Text128.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.46, -0.01, 0.83, 0.16)
        Me.Text128.Guid = "adfcb5ccca2e4a3aafd490ac60566252"
        Me.Text128.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text128.Name = "Text128"
        AddHandler Me.Text128.GetValue, AddressOf Me.Text128__GetValue
        Me.Text128.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text128.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text128.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text128.Interaction = Nothing
        Me.Text128.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text128.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text128.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text128.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive18
        '
        Me.HorizontalLinePrimitive18 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.39, 0, 4.42, 0.01)
        Me.HorizontalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive18.Guid = "18e750e176d642e5926e3df5905de0c4"
        Me.HorizontalLinePrimitive18.Name = "HorizontalLinePrimitive18"
        Me.HorizontalLinePrimitive18.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive18.Interaction = Nothing
        Me.HorizontalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'GroupFooterBand3
        '
        Me.GroupFooterBand3.Interaction = Nothing
        '
        'GroupFooterBand2
        '
        Me.GroupFooterBand2 = New Stimulsoft.Report.Components.StiGroupFooterBand
        Me.GroupFooterBand2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 6.32, 11.1, 0.21)
        Me.GroupFooterBand2.Guid = "7b83c7c8605c4222ba73d23b82687471"
        Me.GroupFooterBand2.Name = "GroupFooterBand2"
        Me.GroupFooterBand2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.GroupFooterBand2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text124
        '
        Me.Text124 = New Stimulsoft.Report.Components.StiText
        Me.Text124.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.96, 0.03, 0.83, 0.16)
        Me.Text124.Guid = "e49bba869f4243fc93e0f253af190d1c"
        Me.Text124.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text124.Name = "Text124"
        AddHandler Me.Text124.GetValue, AddressOf Me.Text124__GetValue
        Me.Text124.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text124.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text124.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text124.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text124.Interaction = Nothing
        Me.Text124.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text124.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text124.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text124.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text125
        '
        Me.Text125 = New Stimulsoft.Report.Components.StiText
        Me.Text125.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.44, 0.03, 1.57, 0.16)
        Me.Text125.Guid = "da57e573739c4007a937e6071cb1c086"
        Me.Text125.Name = "Text125"
        AddHandler Me.Text125.GetValue, AddressOf Me.Text125__GetValue
        Me.Text125.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text125.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text125.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text125.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text125.Interaction = Nothing
        Me.Text125.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text125.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text125.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text129
        '
        Me.Text129 = New Stimulsoft.Report.Components.StiText
        Me.Text129.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.47, 0.02, 0.83, 0.16)
        Me.Text129.Guid = "786ba27a6f43489994d01a77ccd83b61"
        Me.Text129.HorAlignment = Stimulsoft.Base.Drawing.StiTextHorAlignment.Right
        Me.Text129.Name = "Text129"
        AddHandler Me.Text129.GetValue, AddressOf Me.Text129__GetValue
        Me.Text129.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text129.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text129.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text129.Interaction = Nothing
        Me.Text129.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text129.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text129.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(1, ".", 2, ",", 3, True, False, " ")
        Me.Text129.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLinePrimitive19
        '
        Me.HorizontalLinePrimitive19 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive
        Me.HorizontalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.38, 0.01, 4.43, 0.01)
        Me.HorizontalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.HorizontalLinePrimitive19.Guid = "ef3a5d54b90b406392b70cc571a76491"
        Me.HorizontalLinePrimitive19.Name = "HorizontalLinePrimitive19"
        Me.HorizontalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive19.Interaction = Nothing
        Me.HorizontalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'GroupFooterBand2
        '
        Me.GroupFooterBand2.Interaction = Nothing
        '
        'ReportSummaryBand1
        '
        Me.ReportSummaryBand1 = New Stimulsoft.Report.Components.StiReportSummaryBand
        Me.ReportSummaryBand1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0, 6.83, 11.1, 0.49)
        Me.ReportSummaryBand1.Name = "ReportSummaryBand1"
        Me.ReportSummaryBand1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.ReportSummaryBand1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        '
        'Text154
        '
        Me.Text154 = New Stimulsoft.Report.Components.StiText
        Me.Text154.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.08, 0.32, 3.2, 0.18)
        Me.Text154.Guid = "6c3e8a8bea1744bf913e63113ecd011b"
        Me.Text154.Name = "Text154"
        AddHandler Me.Text154.GetValue, AddressOf Me.Text154__GetValue
        Me.Text154.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text154.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text154.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text154.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text154.Interaction = Nothing
        Me.Text154.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text154.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text154.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text155
        '
        Me.Text155 = New Stimulsoft.Report.Components.StiText
        Me.Text155.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.89, 0.32, 3.2, 0.18)
        Me.Text155.Guid = "ec57ed364a6844bea9c39fc812222885"
        Me.Text155.Name = "Text155"
        AddHandler Me.Text155.GetValue, AddressOf Me.Text155__GetValue
        Me.Text155.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text155.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text155.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text155.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text155.Interaction = Nothing
        Me.Text155.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text155.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text155.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text156
        '
        Me.Text156 = New Stimulsoft.Report.Components.StiText
        Me.Text156.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.46, 0.32, 3.35, 0.18)
        Me.Text156.Guid = "bbaf86d9604149e09343f9964f6da72e"
        Me.Text156.Name = "Text156"
        AddHandler Me.Text156.GetValue, AddressOf Me.Text156__GetValue
        Me.Text156.Type = Stimulsoft.Report.Components.StiSystemTextType.Expression
        Me.Text156.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text156.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text156.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text156.Interaction = Nothing
        Me.Text156.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text156.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text156.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'ReportSummaryBand1
        '
        Me.ReportSummaryBand1.Guid = Nothing
        Me.ReportSummaryBand1.Interaction = Nothing
        '
        'VerticalLine16
        '
        Me.VerticalLine16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 1.32, 0.01, 1.41)
        Me.VerticalLine16.Color = System.Drawing.Color.Black
        Me.VerticalLine16.Guid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.VerticalLine16.Name = "VerticalLine16"
        Me.VerticalLine16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine16.Interaction = Nothing
        Me.VerticalLine16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine21
        '
        Me.VerticalLine21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 1.81, 0.01, 0.92)
        Me.VerticalLine21.Color = System.Drawing.Color.Black
        Me.VerticalLine21.Guid = "0a9b14fa8cc34a99b732027a53553710"
        Me.VerticalLine21.Name = "VerticalLine21"
        Me.VerticalLine21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine21.Interaction = Nothing
        Me.VerticalLine21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLine25
        '
        Me.VerticalLine25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLine25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 1.33, 0.01, 1.41)
        Me.VerticalLine25.Color = System.Drawing.Color.Black
        Me.VerticalLine25.Guid = "abb7c1eef40a4c628180749c524010fb"
        Me.VerticalLine25.Name = "VerticalLine25"
        Me.VerticalLine25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLine25.Interaction = Nothing
        Me.VerticalLine25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive1
        '
        Me.VerticalLinePrimitive1 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 1.82, 0.01, 0.91)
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
        Me.VerticalLinePrimitive6.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 3.34, 0.01, 0.29)
        Me.VerticalLinePrimitive6.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive6.Guid = "1c042b281a1242f3ac0b75253a87fab3"
        Me.VerticalLinePrimitive6.Name = "VerticalLinePrimitive6"
        Me.VerticalLinePrimitive6.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive6.Interaction = Nothing
        Me.VerticalLinePrimitive6.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive9
        '
        Me.VerticalLinePrimitive9 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive9.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.16, 3.35, 0.01, 0.28)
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
        Me.VerticalLinePrimitive10.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 3.3, 0.01, 0.33)
        Me.VerticalLinePrimitive10.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive10.Guid = "cce8c626d1ff431e9292b05c0c6bb470"
        Me.VerticalLinePrimitive10.Name = "VerticalLinePrimitive10"
        Me.VerticalLinePrimitive10.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive10.Interaction = Nothing
        Me.VerticalLinePrimitive10.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive17
        '
        Me.VerticalLinePrimitive17 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 3.24, 0.01, 0.39)
        Me.VerticalLinePrimitive17.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive17.Guid = "be9f3af80a40422897e55aa1a36553b7"
        Me.VerticalLinePrimitive17.Name = "VerticalLinePrimitive17"
        Me.VerticalLinePrimitive17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive17.Interaction = Nothing
        Me.VerticalLinePrimitive17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive2
        '
        Me.VerticalLinePrimitive2 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 3.33, 0.01, 0.29)
        Me.VerticalLinePrimitive2.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive2.Guid = "bfc5d1b6e6ad4542a72fbc9f65ed8617"
        Me.VerticalLinePrimitive2.Name = "VerticalLinePrimitive2"
        Me.VerticalLinePrimitive2.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive2.Interaction = Nothing
        Me.VerticalLinePrimitive2.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive3
        '
        Me.VerticalLinePrimitive3 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.06, 3.34, 0.01, 0.28)
        Me.VerticalLinePrimitive3.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive3.Guid = "b17d2455e5164533a6b476b8f8d4d5cf"
        Me.VerticalLinePrimitive3.Name = "VerticalLinePrimitive3"
        Me.VerticalLinePrimitive3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive3.Interaction = Nothing
        Me.VerticalLinePrimitive3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive5
        '
        Me.VerticalLinePrimitive5 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.68, 1.32, 0.01, 1.41)
        Me.VerticalLinePrimitive5.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive5.Guid = "7d0763590a8e461a95db1200ea466771"
        Me.VerticalLinePrimitive5.Name = "VerticalLinePrimitive5"
        Me.VerticalLinePrimitive5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive5.Interaction = Nothing
        Me.VerticalLinePrimitive5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive12
        '
        Me.VerticalLinePrimitive12 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive12.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 1.32, 0.01, 1.41)
        Me.VerticalLinePrimitive12.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive12.Guid = "38fd19959e81439dbf3b8d78385ca55c"
        Me.VerticalLinePrimitive12.Name = "VerticalLinePrimitive12"
        Me.VerticalLinePrimitive12.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive12.Interaction = Nothing
        Me.VerticalLinePrimitive12.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive14
        '
        Me.VerticalLinePrimitive14 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 1.32, 0.01, 1.41)
        Me.VerticalLinePrimitive14.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive14.Guid = "21b25bce5a07479a90257bd47813a459"
        Me.VerticalLinePrimitive14.Name = "VerticalLinePrimitive14"
        Me.VerticalLinePrimitive14.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive14.Interaction = Nothing
        Me.VerticalLinePrimitive14.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive15
        '
        Me.VerticalLinePrimitive15 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive15.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 1.33, 0.01, 1.4)
        Me.VerticalLinePrimitive15.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive15.Guid = "42488b1c579043f5bab022488b21335c"
        Me.VerticalLinePrimitive15.Name = "VerticalLinePrimitive15"
        Me.VerticalLinePrimitive15.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive15.Interaction = Nothing
        Me.VerticalLinePrimitive15.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive16
        '
        Me.VerticalLinePrimitive16 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 1.32, 0.01, 1.41)
        Me.VerticalLinePrimitive16.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive16.Guid = "15cdb3c41488450b9f1424784be80025"
        Me.VerticalLinePrimitive16.Name = "VerticalLinePrimitive16"
        Me.VerticalLinePrimitive16.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive16.Interaction = Nothing
        Me.VerticalLinePrimitive16.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive18
        '
        Me.VerticalLinePrimitive18 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.67, 1.33, 0.01, 1.4)
        Me.VerticalLinePrimitive18.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive18.Guid = "35872dc370144433bacc303debe0b6b0"
        Me.VerticalLinePrimitive18.Name = "VerticalLinePrimitive18"
        Me.VerticalLinePrimitive18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive18.Interaction = Nothing
        Me.VerticalLinePrimitive18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive19
        '
        Me.VerticalLinePrimitive19 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive19.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(11.02, 1.32, 0.01, 1.41)
        Me.VerticalLinePrimitive19.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive19.Guid = "50aa88603f6145f1a0dffc4c0c2fbca3"
        Me.VerticalLinePrimitive19.Name = "VerticalLinePrimitive19"
        Me.VerticalLinePrimitive19.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive19.Interaction = Nothing
        Me.VerticalLinePrimitive19.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive22
        '
        Me.VerticalLinePrimitive22 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive22.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.4, 1.32, 0.01, 1.41)
        Me.VerticalLinePrimitive22.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive22.Guid = "6e0c2adb3bd74ca199070216ac9614d4"
        Me.VerticalLinePrimitive22.Name = "VerticalLinePrimitive22"
        Me.VerticalLinePrimitive22.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive22.Interaction = Nothing
        Me.VerticalLinePrimitive22.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive7
        '
        Me.VerticalLinePrimitive7 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.35, 1.32, 0.01, 1.4)
        Me.VerticalLinePrimitive7.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive7.Guid = "ad42cae719424183a76cf1a53b1657fd"
        Me.VerticalLinePrimitive7.Name = "VerticalLinePrimitive7"
        Me.VerticalLinePrimitive7.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive7.Interaction = Nothing
        Me.VerticalLinePrimitive7.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive20
        '
        Me.VerticalLinePrimitive20 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive20.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.94, 1.58, 0.01, 1.14)
        Me.VerticalLinePrimitive20.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive20.Guid = "2097a7a45bd34e8d9e112163453304fe"
        Me.VerticalLinePrimitive20.Name = "VerticalLinePrimitive20"
        Me.VerticalLinePrimitive20.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive20.Interaction = Nothing
        Me.VerticalLinePrimitive20.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive21
        '
        Me.VerticalLinePrimitive21 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive21.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.79, 3.34, 0.01, 0.28)
        Me.VerticalLinePrimitive21.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive21.Guid = "a5cd5b2b97d44692bd28d7044bd8998a"
        Me.VerticalLinePrimitive21.Name = "VerticalLinePrimitive21"
        Me.VerticalLinePrimitive21.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive21.Interaction = Nothing
        Me.VerticalLinePrimitive21.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive23
        '
        Me.VerticalLinePrimitive23 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.9, 3.21, 0.01, 0.41)
        Me.VerticalLinePrimitive23.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive23.Guid = "032ea6597fbf4457b420f06a954da11c"
        Me.VerticalLinePrimitive23.Name = "VerticalLinePrimitive23"
        Me.VerticalLinePrimitive23.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive23.Interaction = Nothing
        Me.VerticalLinePrimitive23.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive24
        '
        Me.VerticalLinePrimitive24 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive24.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.55, 3.24, 0.01, 0.38)
        Me.VerticalLinePrimitive24.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive24.Guid = "75249fb79e03473e91a569ba3a8a3c67"
        Me.VerticalLinePrimitive24.Name = "VerticalLinePrimitive24"
        Me.VerticalLinePrimitive24.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive24.Interaction = Nothing
        Me.VerticalLinePrimitive24.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive25
        '
        Me.VerticalLinePrimitive25 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive25.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.2, 3.24, 0.01, 0.39)
        Me.VerticalLinePrimitive25.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive25.Guid = "389e5a0e681345f29ae59c6fcaf682be"
        Me.VerticalLinePrimitive25.Name = "VerticalLinePrimitive25"
        Me.VerticalLinePrimitive25.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive25.Interaction = Nothing
        Me.VerticalLinePrimitive25.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive26
        '
        Me.VerticalLinePrimitive26 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive26.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(8.94, 3.23, 0.01, 0.39)
        Me.VerticalLinePrimitive26.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive26.Guid = "faee54e4443f4354b697116eeae1aa1b"
        Me.VerticalLinePrimitive26.Name = "VerticalLinePrimitive26"
        Me.VerticalLinePrimitive26.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive26.Interaction = Nothing
        Me.VerticalLinePrimitive26.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive8
        '
        Me.VerticalLinePrimitive8 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 1.81, 0.01, 0.92)
        Me.VerticalLinePrimitive8.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive8.Guid = "e44b0f440cea4bac9b1e5d36aa940228"
        Me.VerticalLinePrimitive8.Name = "VerticalLinePrimitive8"
        Me.VerticalLinePrimitive8.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive8.Interaction = Nothing
        Me.VerticalLinePrimitive8.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive13
        '
        Me.VerticalLinePrimitive13 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive13.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4, 3.31, 0.01, 0.31)
        Me.VerticalLinePrimitive13.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive13.Guid = "60fc654cfd434843ab5569a25c4a96ee"
        Me.VerticalLinePrimitive13.Name = "VerticalLinePrimitive13"
        Me.VerticalLinePrimitive13.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive13.Interaction = Nothing
        Me.VerticalLinePrimitive13.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive27
        '
        Me.VerticalLinePrimitive27 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive27.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.6, 3.31, 0.01, 0.32)
        Me.VerticalLinePrimitive27.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive27.Guid = "c74ca20615f44f56a29c342c4868dd24"
        Me.VerticalLinePrimitive27.Name = "VerticalLinePrimitive27"
        Me.VerticalLinePrimitive27.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive27.Interaction = Nothing
        Me.VerticalLinePrimitive27.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive28
        '
        Me.VerticalLinePrimitive28 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(9.67, 3.3, 0.01, 0.32)
        Me.VerticalLinePrimitive28.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive28.Guid = "0e4b59b3eca94293855f33d5dfc29f75"
        Me.VerticalLinePrimitive28.Name = "VerticalLinePrimitive28"
        Me.VerticalLinePrimitive28.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive28.Interaction = Nothing
        Me.VerticalLinePrimitive28.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive30
        '
        Me.VerticalLinePrimitive30 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive30.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(10.35, 3.3, 0.01, 0.32)
        Me.VerticalLinePrimitive30.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive30.Guid = "3471894030254042b19e16ae54adb392"
        Me.VerticalLinePrimitive30.Name = "VerticalLinePrimitive30"
        Me.VerticalLinePrimitive30.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive30.Interaction = Nothing
        Me.VerticalLinePrimitive30.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive4
        '
        Me.VerticalLinePrimitive4 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.5, 1.32, 0.01, 1.41)
        Me.VerticalLinePrimitive4.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive4.Guid = "e52292e0d47648c9b6895045836d6591"
        Me.VerticalLinePrimitive4.Name = "VerticalLinePrimitive4"
        Me.VerticalLinePrimitive4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive4.Interaction = Nothing
        Me.VerticalLinePrimitive4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive11
        '
        Me.VerticalLinePrimitive11 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive11.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.3, 1.32, 0.01, 0.69)
        Me.VerticalLinePrimitive11.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive11.Guid = "365a36d60f1c487ab373f4eb1802cd3c"
        Me.VerticalLinePrimitive11.Name = "VerticalLinePrimitive11"
        Me.VerticalLinePrimitive11.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive11.Interaction = Nothing
        Me.VerticalLinePrimitive11.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'VerticalLinePrimitive29
        '
        Me.VerticalLinePrimitive29 = New Stimulsoft.Report.Components.StiVerticalLinePrimitive
        Me.VerticalLinePrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 1.32, 0.01, 0.69)
        Me.VerticalLinePrimitive29.Color = System.Drawing.Color.Black
        Me.VerticalLinePrimitive29.Guid = "0211227da1464ac09df074e04f1680df"
        Me.VerticalLinePrimitive29.Name = "VerticalLinePrimitive29"
        Me.VerticalLinePrimitive29.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.VerticalLinePrimitive29.Interaction = Nothing
        Me.VerticalLinePrimitive29.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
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
        Me.Page1_Watermark.ShowBehind = True
        Me.Page1_Watermark.Font = New System.Drawing.Font("Arial", 99.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Page1_Watermark.Image = Nothing
        Me.Page1_Watermark.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.FromArgb(255, 255, 192, 192))
        '
        'Jurnal_vanzari_PrinterSettings
        '
        Me.Jurnal_vanzari_PrinterSettings = New Stimulsoft.Report.Print.StiPrinterSettings
        AddHandler Me.BeginRender, AddressOf Me.Jurnal_vanzari_BeginRender
        AddHandler Me.EndRender, AddressOf Me.Jurnal_vanzari_EndRender
        Me.PrinterSettings = Me.Jurnal_vanzari_PrinterSettings
        Me.Page1.Report = Me
        Me.Page1.Watermark = Me.Page1_Watermark
        Me.ReportTitle1.Page = Me.Page1
        Me.ReportTitle1.Parent = Me.Page1
        Me.Text46.Page = Me.Page1
        Me.Text46.Parent = Me.ReportTitle1
        Me.Text1.Page = Me.Page1
        Me.Text1.Parent = Me.ReportTitle1
        Me.Text102.Page = Me.Page1
        Me.Text102.Parent = Me.ReportTitle1
        Me.Text3.Page = Me.Page1
        Me.Text3.Parent = Me.ReportTitle1
        Me.Text4.Page = Me.Page1
        Me.Text4.Parent = Me.ReportTitle1
        Me.Text5.Page = Me.Page1
        Me.Text5.Parent = Me.ReportTitle1
        Me.Text131.Page = Me.Page1
        Me.Text131.Parent = Me.ReportTitle1
        Me.Text132.Page = Me.Page1
        Me.Text132.Parent = Me.ReportTitle1
        Me.PageFooter1.Page = Me.Page1
        Me.PageFooter1.Parent = Me.Page1
        Me.Text50.Page = Me.Page1
        Me.Text50.Parent = Me.PageFooter1
        Me.Text51.Page = Me.Page1
        Me.Text51.Parent = Me.PageFooter1
        Me.PageHeader1.Page = Me.Page1
        Me.PageHeader1.Parent = Me.Page1
        Me.Text2.Page = Me.Page1
        Me.Text2.Parent = Me.PageHeader1
        Me.Text14.Page = Me.Page1
        Me.Text14.Parent = Me.PageHeader1
        Me.Text29.Page = Me.Page1
        Me.Text29.Parent = Me.PageHeader1
        Me.Text31.Page = Me.Page1
        Me.Text31.Parent = Me.PageHeader1
        Me.Text36.Page = Me.Page1
        Me.Text36.Parent = Me.PageHeader1
        Me.Text38.Page = Me.Page1
        Me.Text38.Parent = Me.PageHeader1
        Me.Text61.Page = Me.Page1
        Me.Text61.Parent = Me.PageHeader1
        Me.Text62.Page = Me.Page1
        Me.Text62.Parent = Me.PageHeader1
        Me.Text64.Page = Me.Page1
        Me.Text64.Parent = Me.PageHeader1
        Me.Text66.Page = Me.Page1
        Me.Text66.Parent = Me.PageHeader1
        Me.Text70.Page = Me.Page1
        Me.Text70.Parent = Me.PageHeader1
        Me.Text28.Page = Me.Page1
        Me.Text28.Parent = Me.PageHeader1
        Me.Text74.Page = Me.Page1
        Me.Text74.Parent = Me.PageHeader1
        Me.Text75.Page = Me.Page1
        Me.Text75.Parent = Me.PageHeader1
        Me.Text77.Page = Me.Page1
        Me.Text77.Parent = Me.PageHeader1
        Me.Text79.Page = Me.Page1
        Me.Text79.Parent = Me.PageHeader1
        Me.Text80.Page = Me.Page1
        Me.Text80.Parent = Me.PageHeader1
        Me.Text82.Page = Me.Page1
        Me.Text82.Parent = Me.PageHeader1
        Me.Text83.Page = Me.Page1
        Me.Text83.Parent = Me.PageHeader1
        Me.Text89.Page = Me.Page1
        Me.Text89.Parent = Me.PageHeader1
        Me.Text93.Page = Me.Page1
        Me.Text93.Parent = Me.PageHeader1
        Me.Text94.Page = Me.Page1
        Me.Text94.Parent = Me.PageHeader1
        Me.Text95.Page = Me.Page1
        Me.Text95.Parent = Me.PageHeader1
        Me.Text45.Page = Me.Page1
        Me.Text45.Parent = Me.PageHeader1
        Me.Text16.Page = Me.Page1
        Me.Text16.Parent = Me.PageHeader1
        Me.Text17.Page = Me.Page1
        Me.Text17.Parent = Me.PageHeader1
        Me.Text18.Page = Me.Page1
        Me.Text18.Parent = Me.PageHeader1
        Me.Text19.Page = Me.Page1
        Me.Text19.Parent = Me.PageHeader1
        Me.Text22.Page = Me.Page1
        Me.Text22.Parent = Me.PageHeader1
        Me.Text24.Page = Me.Page1
        Me.Text24.Parent = Me.PageHeader1
        Me.Text26.Page = Me.Page1
        Me.Text26.Parent = Me.PageHeader1
        Me.Text37.Page = Me.Page1
        Me.Text37.Parent = Me.PageHeader1
        Me.Text39.Page = Me.Page1
        Me.Text39.Parent = Me.PageHeader1
        Me.Text40.Page = Me.Page1
        Me.Text40.Parent = Me.PageHeader1
        Me.Text21.Page = Me.Page1
        Me.Text21.Parent = Me.PageHeader1
        Me.Text25.Page = Me.Page1
        Me.Text25.Parent = Me.PageHeader1
        Me.Text34.Page = Me.Page1
        Me.Text34.Parent = Me.PageHeader1
        Me.Text12.Page = Me.Page1
        Me.Text12.Parent = Me.PageHeader1
        Me.Text47.Page = Me.Page1
        Me.Text47.Parent = Me.PageHeader1
        Me.Text23.Page = Me.Page1
        Me.Text23.Parent = Me.PageHeader1
        Me.Text41.Page = Me.Page1
        Me.Text41.Parent = Me.PageHeader1
        Me.Text42.Page = Me.Page1
        Me.Text42.Parent = Me.PageHeader1
        Me.Text13.Page = Me.Page1
        Me.Text13.Parent = Me.PageHeader1
        Me.Text55.Page = Me.Page1
        Me.Text55.Parent = Me.PageHeader1
        Me.Text88.Page = Me.Page1
        Me.Text88.Parent = Me.PageHeader1
        Me.Text78.Page = Me.Page1
        Me.Text78.Parent = Me.PageHeader1
        Me.Text81.Page = Me.Page1
        Me.Text81.Parent = Me.PageHeader1
        Me.Text84.Page = Me.Page1
        Me.Text84.Parent = Me.PageHeader1
        Me.Text85.Page = Me.Page1
        Me.Text85.Parent = Me.PageHeader1
        Me.Text86.Page = Me.Page1
        Me.Text86.Parent = Me.PageHeader1
        Me.Text87.Page = Me.Page1
        Me.Text87.Parent = Me.PageHeader1
        Me.Text91.Page = Me.Page1
        Me.Text91.Parent = Me.PageHeader1
        Me.Text92.Page = Me.Page1
        Me.Text92.Parent = Me.PageHeader1
        Me.Text108.Page = Me.Page1
        Me.Text108.Parent = Me.PageHeader1
        Me.Text111.Page = Me.Page1
        Me.Text111.Parent = Me.PageHeader1
        Me.Text117.Page = Me.Page1
        Me.Text117.Parent = Me.PageHeader1
        Me.Text90.Page = Me.Page1
        Me.Text90.Parent = Me.PageHeader1
        Me.Text134.Page = Me.Page1
        Me.Text134.Parent = Me.PageHeader1
        Me.Panel3.Page = Me.Page1
        Me.Panel3.Parent = Me.PageHeader1
        Me.Text135.Page = Me.Page1
        Me.Text135.Parent = Me.PageHeader1
        Me.EndPointPrimitive21.Page = Me.Page1
        Me.EndPointPrimitive21.Parent = Me.PageHeader1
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
        Me.EndPointPrimitive4.Page = Me.Page1
        Me.EndPointPrimitive4.Parent = Me.PageHeader1
        Me.HorizontalLinePrimitive4.Page = Me.Page1
        Me.HorizontalLinePrimitive4.Parent = Me.PageHeader1
        Me.StartPointPrimitive12.Page = Me.Page1
        Me.StartPointPrimitive12.Parent = Me.PageHeader1
        Me.EndPointPrimitive12.Page = Me.Page1
        Me.EndPointPrimitive12.Parent = Me.PageHeader1
        Me.StartPointPrimitive14.Page = Me.Page1
        Me.StartPointPrimitive14.Parent = Me.PageHeader1
        Me.EndPointPrimitive14.Page = Me.Page1
        Me.EndPointPrimitive14.Parent = Me.PageHeader1
        Me.StartPointPrimitive15.Page = Me.Page1
        Me.StartPointPrimitive15.Parent = Me.PageHeader1
        Me.InitializeComponent5()

    End Sub

End Class
