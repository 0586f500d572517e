Imports System.Data
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports System.CodeDom.Compiler
Imports Stimulsoft
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Localization
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.Security
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Components.TextFormats
Imports Stimulsoft.Report.Styles
Imports Stimulsoft.Report.Toolbars
Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    Public Sub InitializeComponent4()

        '
        'Text34
        '
        Me.Text34.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text35
        '
        Me.Text35 = New Stimulsoft.Report.Components.StiText()
        Me.Text35.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.18, 0.43, 1.05, 0.2)
        Me.Text35.Guid = "4e487a5f99e64fefbe2e12cc91ad4372"
        Me.Text35.Name = "Text35"
        AddHandler Me.Text35.GetValue, AddressOf Me.Text35__GetValue
        Me.Text35.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text35.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text35.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text35.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text35.Interaction = Nothing
        Me.Text35.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text35.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text35.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text36
        '
        Me.Text36 = New Stimulsoft.Report.Components.StiText()
        Me.Text36.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.62, 0.16, 0.2)
        Me.Text36.Name = "Text36"
        AddHandler Me.Text36.GetValue, AddressOf Me.Text36__GetValue
        Me.Text36.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text36.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text36.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text36.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text36.Guid = Nothing
        Me.Text36.Interaction = Nothing
        Me.Text36.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text36.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text36.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text39
        '
        Me.Text39 = New Stimulsoft.Report.Components.StiText()
        Me.Text39.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.7, 0.62, 0.2, 0.2)
        Me.Text39.Guid = "8cbc23ca0b204f54ae6756cbdf1d7585"
        Me.Text39.Name = "Text39"
        AddHandler Me.Text39.GetValue, AddressOf Me.Text39__GetValue
        Me.Text39.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text39.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text39.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text39.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text39.Interaction = Nothing
        Me.Text39.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text39.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text39.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text41
        '
        Me.Text41 = New Stimulsoft.Report.Components.StiText()
        Me.Text41.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.32, 0.62, 0.56, 0.2)
        Me.Text41.Guid = "0c2614f26efc461ea689ed57c3af33bc"
        Me.Text41.Name = "Text41"
        AddHandler Me.Text41.GetValue, AddressOf Me.Text41__GetValue
        Me.Text41.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text41.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text41.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text41.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text41.Interaction = Nothing
        Me.Text41.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text41.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text41.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text42
        '
        Me.Text42 = New Stimulsoft.Report.Components.StiText()
        Me.Text42.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 0.82, 0.96, 0.2)
        Me.Text42.Guid = "93c05479742a474fb5284a7c5a44a95a"
        Me.Text42.Name = "Text42"
        AddHandler Me.Text42.GetValue, AddressOf Me.Text42__GetValue
        Me.Text42.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text42.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text42.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text42.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text42.Interaction = Nothing
        Me.Text42.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text42.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text42.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text49
        '
        Me.Text49 = New Stimulsoft.Report.Components.StiText()
        Me.Text49.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.07, 0.8, 0.2, 0.2)
        Me.Text49.Guid = "1a2589c74f524bd7bb2dc7dded6b6a20"
        Me.Text49.Name = "Text49"
        AddHandler Me.Text49.GetValue, AddressOf Me.Text49__GetValue
        Me.Text49.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text49.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text49.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text49.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text49.Interaction = Nothing
        Me.Text49.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text49.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text49.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text52
        '
        Me.Text52 = New Stimulsoft.Report.Components.StiText()
        Me.Text52.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.19, 1.03, 2.53, 0.2)
        Me.Text52.Guid = "9d8e2afbebdd41638bf6efa22f60b9ee"
        Me.Text52.Name = "Text52"
        AddHandler Me.Text52.GetValue, AddressOf Me.Text52__GetValue
        Me.Text52.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.Text52.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text52.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text52.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text52.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text52.Interaction = Nothing
        Me.Text52.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text52.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text52.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text53
        '
        Me.Text53 = New Stimulsoft.Report.Components.StiText()
        Me.Text53.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.2, 1.22, 0.31, 0.2)
        Me.Text53.Guid = "408bde0fbfcc4d10b7b214e13270bec9"
        Me.Text53.Name = "Text53"
        AddHandler Me.Text53.GetValue, AddressOf Me.Text53__GetValue
        Me.Text53.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text53.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text53.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text53.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text53.Interaction = Nothing
        Me.Text53.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text53.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text53.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text54
        '
        Me.Text54 = New Stimulsoft.Report.Components.StiText()
        Me.Text54.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.32, 1.22, 0.6, 0.2)
        Me.Text54.Guid = "b302c437a601477baae74032a150c3d1"
        Me.Text54.Name = "Text54"
        AddHandler Me.Text54.GetValue, AddressOf Me.Text54__GetValue
        Me.Text54.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.Text54.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text54.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text54.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text54.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text54.Interaction = Nothing
        Me.Text54.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text54.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text54.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text55
        '
        Me.Text55 = New Stimulsoft.Report.Components.StiText()
        Me.Text55.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 1.49, 0.62, 0.15)
        Me.Text55.Name = "Text55"
        AddHandler Me.Text55.GetValue, AddressOf Me.Text55__GetValue
        Me.Text55.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.Text55.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text55.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text55.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text55.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text55.Guid = Nothing
        Me.Text55.Interaction = Nothing
        Me.Text55.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text55.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text55.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text80
        '
        Me.Text80 = New Stimulsoft.Report.Components.StiText()
        Me.Text80.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.34, 0.81, 1.16, 0.2)
        AddHandler Me.Text80.BeforePrint, AddressOf Me.Text80_Conditions
        Me.Text80.Guid = "74c1fa68fc8943f8bff701faf0e07c33"
        Me.Text80.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text80.Name = "Text80"
        AddHandler Me.Text80.GetValue, AddressOf Me.Text80__GetValue
        Me.Text80.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text80.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text80.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text80.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Text80.Interaction = Nothing
        Me.Text80.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text80.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text80.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(CType(1, Byte), ".", CType(2, Byte), " ", CType(3, Byte), True, False, " ")
        Me.Text80.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text67
        '
        Me.Text67 = New Stimulsoft.Report.Components.StiText()
        Me.Text67.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.33, 0.96, 0.2)
        Me.Text67.Guid = "586da9f585a342f7947db58c0d320659"
        Me.Text67.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text67.Name = "Text67"
        AddHandler Me.Text67.GetValue, AddressOf Me.Text67__GetValue
        Me.Text67.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text67.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text67.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text67.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text67.Interaction = Nothing
        Me.Text67.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text67.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text67.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(CType(1, Byte), ".", CType(2, Byte), " ", CType(3, Byte), True, False, " ")
        Me.Text67.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text79
        '
        Me.Text79 = New Stimulsoft.Report.Components.StiText()
        Me.Text79.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.7, 0.33, 0.8, 0.2)
        AddHandler Me.Text79.BeforePrint, AddressOf Me.Text79_Conditions
        Me.Text79.Guid = "1794beacab894a97ae1c0da841fea61d"
        Me.Text79.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text79.Name = "Text79"
        AddHandler Me.Text79.GetValue, AddressOf Me.Text79__GetValue
        Me.Text79.Type = CType(3, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text79.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text79.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text79.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text79.Interaction = Nothing
        Me.Text79.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text79.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text79.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(CType(1, Byte), ".", CType(2, Byte), " ", CType(3, Byte), True, False, " ")
        Me.Text79.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'txtExpl2
        '
        Me.txtExpl2 = New Stimulsoft.Report.Components.StiText()
        Me.txtExpl2.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.15, 7.37, 0.14)
        AddHandler Me.txtExpl2.BeforePrint, AddressOf Me.txtExpl2_Conditions
        Me.txtExpl2.Guid = "98deecc45bdd409a935efff7d5b09a6c"
        Me.txtExpl2.Name = "txtExpl2"
        AddHandler Me.txtExpl2.GetValue, AddressOf Me.txtExpl2__GetValue
        Me.txtExpl2.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.txtExpl2.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.txtExpl2.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.txtExpl2.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtExpl2.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtExpl2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpl2.Interaction = Nothing
        Me.txtExpl2.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtExpl2.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtExpl2.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text99
        '
        Me.Text99 = New Stimulsoft.Report.Components.StiText()
        Me.Text99.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.26, 0.42, 2.21, 0.2)
        Me.Text99.Guid = "29f156bebe4d47e88fa9fd6957d6921d"
        Me.Text99.Name = "Text99"
        AddHandler Me.Text99.GetValue, AddressOf Me.Text99__GetValue
        Me.Text99.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text99.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text99.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text99.Interaction = Nothing
        Me.Text99.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text99.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text99.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text100
        '
        Me.Text100 = New Stimulsoft.Report.Components.StiText()
        Me.Text100.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.41, 0.61, 0.27, 0.2)
        Me.Text100.Guid = "375a5f1e487e4adeb9be6c02a9f7e33f"
        Me.Text100.Name = "Text100"
        AddHandler Me.Text100.GetValue, AddressOf Me.Text100__GetValue
        Me.Text100.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text100.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text100.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text100.Interaction = Nothing
        Me.Text100.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text100.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text100.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text101
        '
        Me.Text101 = New Stimulsoft.Report.Components.StiText()
        Me.Text101.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.61, 0.42, 0.2)
        Me.Text101.Guid = "3a238b6a327f4dc3bedd6eb758fd41f2"
        Me.Text101.Name = "Text101"
        AddHandler Me.Text101.GetValue, AddressOf Me.Text101__GetValue
        Me.Text101.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text101.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text101.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text101.Interaction = Nothing
        Me.Text101.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text101.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text101.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text102
        '
        Me.Text102 = New Stimulsoft.Report.Components.StiText()
        Me.Text102.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.92, 0.61, 1.4, 0.2)
        Me.Text102.Guid = "b8842a437aec4c3995d1b7901061c616"
        Me.Text102.Name = "Text102"
        AddHandler Me.Text102.GetValue, AddressOf Me.Text102__GetValue
        Me.Text102.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text102.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text102.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text102.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text102.Interaction = Nothing
        Me.Text102.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text102.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text102.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text103
        '
        Me.Text103 = New Stimulsoft.Report.Components.StiText()
        Me.Text103.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.18, 0.8, 0.86, 0.2)
        Me.Text103.Guid = "33602dc753534f6b8a5e47e96a67426d"
        Me.Text103.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text103.Name = "Text103"
        AddHandler Me.Text103.GetValue, AddressOf Me.Text103__GetValue
        Me.Text103.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text103.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text103.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text103.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text103.Interaction = Nothing
        Me.Text103.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text103.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text103.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text104
        '
        Me.Text104 = New Stimulsoft.Report.Components.StiText()
        Me.Text104.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.29, 0.81, 1.16, 0.2)
        Me.Text104.Guid = "a8cc33f380a245558e67e12c69571094"
        Me.Text104.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text104.Name = "Text104"
        AddHandler Me.Text104.GetValue, AddressOf Me.Text104__GetValue
        Me.Text104.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text104.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text104.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text104.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text104.Interaction = Nothing
        Me.Text104.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text104.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text104.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text105
        '
        Me.Text105 = New Stimulsoft.Report.Components.StiText()
        Me.Text105.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(3.78, 1.01, 0.69, 0.2)
        Me.Text105.Guid = "38ae99e3b2314be5b5f8376af18c0a3e"
        Me.Text105.Name = "Text105"
        AddHandler Me.Text105.GetValue, AddressOf Me.Text105__GetValue
        Me.Text105.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text105.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text105.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text105.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text105.Interaction = Nothing
        Me.Text105.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text105.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text105.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiDateFormatService("dd/MM/yyyy", " ")
        Me.Text105.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text106
        '
        Me.Text106 = New Stimulsoft.Report.Components.StiText()
        Me.Text106.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.62, 1.19, 0.6, 0.2)
        AddHandler Me.Text106.BeforePrint, AddressOf Me.Text106_Conditions
        Me.Text106.Guid = "fa343f55effe467eab0647f54fbdbe3d"
        Me.Text106.Name = "Text106"
        AddHandler Me.Text106.GetValue, AddressOf Me.Text106__GetValue
        Me.Text106.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text106.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text106.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text106.Interaction = Nothing
        Me.Text106.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text106.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text106.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiTimeFormatService("HH:mm")
        Me.Text106.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'txtExpl1
        '
        Me.txtExpl1 = New Stimulsoft.Report.Components.StiText()
        Me.txtExpl1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.2, 0.0!, 7.32, 0.18)
        AddHandler Me.txtExpl1.BeforePrint, AddressOf Me.txtExpl1_Conditions
        Me.txtExpl1.Name = "txtExpl1"
        AddHandler Me.txtExpl1.GetValue, AddressOf Me.txtExpl1__GetValue
        Me.txtExpl1.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.txtExpl1.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.txtExpl1.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.txtExpl1.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtExpl1.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtExpl1.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpl1.Guid = Nothing
        Me.txtExpl1.Interaction = Nothing
        Me.txtExpl1.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtExpl1.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtExpl1.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text136
        '
        Me.Text136 = New Stimulsoft.Report.Components.StiText()
        Me.Text136.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.72, 1.08, 0.7, 0.2)
        AddHandler Me.Text136.BeforePrint, AddressOf Me.Text136_Conditions
        Me.Text136.Guid = "a9ac9a97f97f40e9b24804c83d6378c8"
        Me.Text136.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text136.Name = "Text136"
        AddHandler Me.Text136.GetValue, AddressOf Me.Text136__GetValue
        Me.Text136.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text136.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text136.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text136.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text136.Interaction = Nothing
        Me.Text136.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text136.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text136.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(CType(1, Byte), ".", CType(2, Byte), ",", CType(3, Byte), False, False, " ")
        Me.Text136.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text137
        '
        Me.Text137 = New Stimulsoft.Report.Components.StiText()
        Me.Text137.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.72, 1.08, 1.03, 0.2)
        AddHandler Me.Text137.BeforePrint, AddressOf Me.Text137_Conditions
        Me.Text137.Guid = "ba9d3a9eb9514e138c508e2af8ab86ee"
        Me.Text137.Name = "Text137"
        AddHandler Me.Text137.GetValue, AddressOf Me.Text137__GetValue
        Me.Text137.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text137.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text137.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text137.Interaction = Nothing
        Me.Text137.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text137.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text137.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text138
        '
        Me.Text138 = New Stimulsoft.Report.Components.StiText()
        Me.Text138.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.42, 1.08, 0.12, 0.2)
        AddHandler Me.Text138.BeforePrint, AddressOf Me.Text138_Conditions
        Me.Text138.Guid = "d5a312a6ab5c4c5fbcc64d269af52905"
        Me.Text138.Name = "Text138"
        AddHandler Me.Text138.GetValue, AddressOf Me.Text138__GetValue
        Me.Text138.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text138.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text138.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text138.Interaction = Nothing
        Me.Text138.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text138.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text138.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text139
        '
        Me.Text139 = New Stimulsoft.Report.Components.StiText()
        Me.Text139.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.71, 1.26, 0.82, 0.19)
        AddHandler Me.Text139.BeforePrint, AddressOf Me.Text139_Conditions
        Me.Text139.Guid = "ebab4c966c7f49248ab5c74b13dafda9"
        Me.Text139.Name = "Text139"
        AddHandler Me.Text139.GetValue, AddressOf Me.Text139__GetValue
        Me.Text139.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text139.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text139.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text139.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text139.Interaction = Nothing
        Me.Text139.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text139.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text139.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text140
        '
        Me.Text140 = New Stimulsoft.Report.Components.StiText()
        Me.Text140.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.54, 1.24, 0.64, 0.2)
        AddHandler Me.Text140.BeforePrint, AddressOf Me.Text140_Conditions
        Me.Text140.Guid = "ac83a9694820450e9d25e366eaf1e828"
        Me.Text140.HorAlignment = CType(2, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text140.Name = "Text140"
        AddHandler Me.Text140.GetValue, AddressOf Me.Text140__GetValue
        Me.Text140.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text140.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text140.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text140.Interaction = Nothing
        Me.Text140.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text140.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text140.TextFormat = New Stimulsoft.Report.Components.TextFormats.StiNumberFormatService(CType(1, Byte), ".", CType(4, Byte), ",", CType(3, Byte), False, False, " ")
        Me.Text140.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text141
        '
        Me.Text141 = New Stimulsoft.Report.Components.StiText()
        Me.Text141.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.16, 1.24, 0.37, 0.2)
        AddHandler Me.Text141.BeforePrint, AddressOf Me.Text141_Conditions
        Me.Text141.Guid = "ed9b088e7553490f82951da0d8391bc3"
        Me.Text141.Name = "Text141"
        AddHandler Me.Text141.GetValue, AddressOf Me.Text141__GetValue
        Me.Text141.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text141.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text141.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text141.Interaction = Nothing
        Me.Text141.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text141.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text141.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text142
        '
        Me.Text142 = New Stimulsoft.Report.Components.StiText()
        Me.Text142.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.74, 0.54, 1.76, 0.27)
        Me.Text142.Guid = "374e0e735b834bdeb696e2872e375bae"
        Me.Text142.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text142.Name = "Text142"
        AddHandler Me.Text142.GetValue, AddressOf Me.Text142__GetValue
        Me.Text142.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text142.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text142.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text142.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text142.Interaction = Nothing
        Me.Text142.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text142.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text142.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, True, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text153
        '
        Me.Text153 = New Stimulsoft.Report.Components.StiText()
        Me.Text153.AutoWidth = True
        Me.Text153.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.03, 0.15, 1.04, 0.14)
        AddHandler Me.Text153.BeforePrint, AddressOf Me.Text153_Conditions
        Me.Text153.Guid = "82fd5494b6684456a971277998b6f804"
        Me.Text153.Name = "Text153"
        AddHandler Me.Text153.GetValue, AddressOf Me.Text153__GetValue
        Me.Text153.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text153.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.Text153.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text153.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text153.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text153.Interaction = Nothing
        Me.Text153.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text153.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text153.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text159
        '
        Me.Text159 = New Stimulsoft.Report.Components.StiText()
        Me.Text159.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 1.61, 0.62, 0.15)
        AddHandler Me.Text159.BeforePrint, AddressOf Me.Text159_Conditions
        Me.Text159.Guid = "b0e2b2d7e6f247b6b4b7599bba05b34c"
        Me.Text159.Name = "Text159"
        AddHandler Me.Text159.GetValue, AddressOf Me.Text159__GetValue
        Me.Text159.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text159.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text159.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text159.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text159.Interaction = Nothing
        Me.Text159.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text159.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text159.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text160
        '
        Me.Text160 = New Stimulsoft.Report.Components.StiText()
        Me.Text160.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.76, 1.63, 3.88, 0.12)
        AddHandler Me.Text160.BeforePrint, AddressOf Me.Text160_Conditions
        Me.Text160.Guid = "8445b8ee186341b3ab63ac53e2ffe973"
        Me.Text160.Name = "Text160"
        AddHandler Me.Text160.GetValue, AddressOf Me.Text160__GetValue
        Me.Text160.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text160.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.Text160.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text160.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text160.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text160.Interaction = Nothing
        Me.Text160.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text160.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text160.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text23
        '
        Me.Text23 = New Stimulsoft.Report.Components.StiText()
        Me.Text23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.73, 0.72, 0.59, 0.2)
        AddHandler Me.Text23.BeforePrint, AddressOf Me.Text23_Conditions
        Me.Text23.Guid = "d4ea2c0ce584442981c3fe0d7a86f856"
        Me.Text23.Name = "Text23"
        AddHandler Me.Text23.GetValue, AddressOf Me.Text23__GetValue
        Me.Text23.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text23.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text23.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text23.Interaction = Nothing
        Me.Text23.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text23.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text23.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text157
        '
        Me.Text157 = New Stimulsoft.Report.Components.StiText()
        Me.Text157.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.78, 1.58, 0.4, 0.16)
        AddHandler Me.Text157.BeforePrint, AddressOf Me.Text157_Conditions
        Me.Text157.Guid = "d65f7dd3b34e4659a790e61c564a33de"
        Me.Text157.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text157.Name = "Text157"
        AddHandler Me.Text157.GetValue, AddressOf Me.Text157__GetValue
        Me.Text157.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text157.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text157.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text157.Interaction = Nothing
        Me.Text157.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text157.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text157.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text158
        '
        Me.Text158 = New Stimulsoft.Report.Components.StiText()
        Me.Text158.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.25, 1.58, 1.23, 0.18)
        AddHandler Me.Text158.BeforePrint, AddressOf Me.Text158_Conditions
        Me.Text158.Guid = "737097c608054fe4b2cd7f2a563e6184"
        Me.Text158.Name = "Text158"
        AddHandler Me.Text158.GetValue, AddressOf Me.Text158__GetValue
        Me.Text158.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text158.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text158.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text158.Interaction = Nothing
        Me.Text158.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text158.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text158.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text121
        '
        Me.Text121 = New Stimulsoft.Report.Components.StiText()
        Me.Text121.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.15, 0.41, 1.0!, 0.2)
        Me.Text121.Guid = "12549128489243608493b131c4336df8"
        Me.Text121.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text121.Name = "Text121"
        AddHandler Me.Text121.GetValue, AddressOf Me.Text121__GetValue
        Me.Text121.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text121.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.Text121.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text121.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text121.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text121.Interaction = Nothing
        Me.Text121.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text121.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text121.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text144
        '
        Me.Text144 = New Stimulsoft.Report.Components.StiText()
        Me.Text144.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.96, 0.76, 0.69, 0.2)
        Me.Text144.Guid = "82b59cae241644e399c6158637ab37d5"
        Me.Text144.Name = "Text144"
        AddHandler Me.Text144.GetValue, AddressOf Me.Text144__GetValue
        Me.Text144.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text144.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text144.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text144.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Text144.Interaction = Nothing
        Me.Text144.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text144.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text144.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text149
        '
        Me.Text149 = New Stimulsoft.Report.Components.StiText()
        Me.Text149.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.87, 0.64, 0.22)
        AddHandler Me.Text149.BeforePrint, AddressOf Me.Text149_Conditions
        Me.Text149.Guid = "72daa8d2cb0a4be1b3b49f47367114b7"
        Me.Text149.Name = "Text149"
        AddHandler Me.Text149.GetValue, AddressOf Me.Text149__GetValue
        Me.Text149.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text149.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text149.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text149.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text149.Interaction = Nothing
        Me.Text149.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text149.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text149.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text28
        '
        Me.Text28 = New Stimulsoft.Report.Components.StiText()
        Me.Text28.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.75, 1.45, 2.83, 0.14)
        Me.Text28.Guid = "5d912c214863454781d892dfc2377c5a"
        Me.Text28.Name = "Text28"
        AddHandler Me.Text28.GetValue, AddressOf Me.Text28__GetValue
        Me.Text28.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.Text28.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text28.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text28.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text28.Interaction = Nothing
        Me.Text28.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text28.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Gray)
        Me.Text28.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text107
        '
        Me.Text107 = New Stimulsoft.Report.Components.StiText()
        Me.Text107.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.76, 1.51, 4.71, 0.12)
        Me.Text107.Guid = "51e15040cebc42b4a9afc5da9184e2da"
        Me.Text107.Name = "Text107"
        AddHandler Me.Text107.GetValue, AddressOf Me.Text107__GetValue
        Me.Text107.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text107.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.Text107.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text107.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text107.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text107.Interaction = Nothing
        Me.Text107.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text107.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text107.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'Text14
        '
        Me.Text14 = New Stimulsoft.Report.Components.StiText()
        Me.Text14.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.04, 1.67, 7.34, 0.14)
        AddHandler Me.Text14.BeforePrint, AddressOf Me.Text14_Conditions
        Me.Text14.Guid = "a720882af8be431bbb29ac56fd822e08"
        Me.Text14.HorAlignment = CType(1, Stimulsoft.Base.Drawing.StiTextHorAlignment)
        Me.Text14.Name = "Text14"
        AddHandler Me.Text14.GetValue, AddressOf Me.Text14__GetValue
        Me.Text14.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.Text14.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.Text14.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.Text14.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.Text14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Text14.Interaction = Nothing
        Me.Text14.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.Text14.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.Text14.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'txtALTEXPL
        '
        Me.txtALTEXPL = New Stimulsoft.Report.Components.StiText()
        Me.txtALTEXPL.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.22, 0.0!, 7.32, 0.18)
        Me.txtALTEXPL.Guid = "181d0c4763c940888f6788ef56a39038"
        Me.txtALTEXPL.Name = "txtALTEXPL"
        AddHandler Me.txtALTEXPL.GetValue, AddressOf Me.txtALTEXPL__GetValue
        Me.txtALTEXPL.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.txtALTEXPL.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.txtALTEXPL.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.txtALTEXPL.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtALTEXPL.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtALTEXPL.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtALTEXPL.Interaction = Nothing
        Me.txtALTEXPL.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtALTEXPL.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtALTEXPL.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'txtExpl3
        '
        Me.txtExpl3 = New Stimulsoft.Report.Components.StiText()
        Me.txtExpl3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.0!, 7.37, 0.14)
        AddHandler Me.txtExpl3.BeforePrint, AddressOf Me.txtExpl3_Conditions
        Me.txtExpl3.Guid = "12be6ca53f5647898814d71b9ed87b66"
        Me.txtExpl3.Name = "txtExpl3"
        AddHandler Me.txtExpl3.GetValue, AddressOf Me.txtExpl3__GetValue
        Me.txtExpl3.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.txtExpl3.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.txtExpl3.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.txtExpl3.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtExpl3.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtExpl3.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpl3.Interaction = Nothing
        Me.txtExpl3.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtExpl3.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtExpl3.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'txtExpl4
        '
        Me.txtExpl4 = New Stimulsoft.Report.Components.StiText()
        Me.txtExpl4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.9, 0.13, 7.37, 0.14)
        AddHandler Me.txtExpl4.BeforePrint, AddressOf Me.txtExpl4_Conditions
        Me.txtExpl4.Guid = "351b3bc2e24a498d90a6e9c8e167a5c6"
        Me.txtExpl4.Name = "txtExpl4"
        AddHandler Me.txtExpl4.GetValue, AddressOf Me.txtExpl4__GetValue
        Me.txtExpl4.TextQuality = CType(2, Stimulsoft.Report.Components.StiTextQuality)
        Me.txtExpl4.Type = CType(2, Stimulsoft.Report.Components.StiSystemTextType)
        Me.txtExpl4.VertAlignment = CType(1, Stimulsoft.Base.Drawing.StiVertAlignment)
        Me.txtExpl4.Border = New Stimulsoft.Base.Drawing.StiBorder(Stimulsoft.Base.Drawing.StiBorderSides.None, System.Drawing.Color.Black, 1.0!, Stimulsoft.Base.Drawing.StiPenStyle.Solid, False, 4, New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black))
        Me.txtExpl4.Brush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Transparent)
        Me.txtExpl4.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpl4.Interaction = Nothing
        Me.txtExpl4.Margins = New Stimulsoft.Report.Components.StiMargins(0, 0, 0, 0)
        Me.txtExpl4.TextBrush = New Stimulsoft.Base.Drawing.StiSolidBrush(System.Drawing.Color.Black)
        Me.txtExpl4.TextOptions = New Stimulsoft.Base.Drawing.StiTextOptions(False, False, False, 0.0!, System.Drawing.Text.HotkeyPrefix.None, System.Drawing.StringTrimming.None)
        '
        'HorizontalLine17
        '
        Me.HorizontalLine17 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.31, 7.38, 0.01)
        Me.HorizontalLine17.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLine17.Guid = "4adac414e4ea42c1941dfa5c8d7b8ab6"
        Me.HorizontalLine17.Name = "HorizontalLine17"
        Me.HorizontalLine17.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine17.Interaction = Nothing
        Me.HorizontalLine17.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine18
        '
        Me.HorizontalLine18 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine18.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 1.44, 7.39, 0.01)
        Me.HorizontalLine18.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLine18.Guid = "fb47b1b6013f47a88445dd8aeead35e0"
        Me.HorizontalLine18.Name = "HorizontalLine18"
        Me.HorizontalLine18.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine18.Interaction = Nothing
        Me.HorizontalLine18.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive31
        '
        Me.StartPointPrimitive31 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.17, 0.31, 0.0!, 0.0!)
        Me.StartPointPrimitive31.Name = "StartPointPrimitive31"
        Me.StartPointPrimitive31.ReferenceToGuid = "83bd837047ba48d4bc9cdfd8d242dedc"
        Me.StartPointPrimitive31.Guid = Nothing
        Me.StartPointPrimitive31.Interaction = Nothing
        '
        'EndPointPrimitive31
        '
        Me.EndPointPrimitive31 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive31.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.17, 1.44, 0.0!, 0.0!)
        Me.EndPointPrimitive31.Name = "EndPointPrimitive31"
        Me.EndPointPrimitive31.ReferenceToGuid = "83bd837047ba48d4bc9cdfd8d242dedc"
        Me.EndPointPrimitive31.Guid = Nothing
        Me.EndPointPrimitive31.Interaction = Nothing
        '
        'StartPointPrimitive29
        '
        Me.StartPointPrimitive29 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.13, 0.24, 0.0!, 0.0!)
        Me.StartPointPrimitive29.Name = "StartPointPrimitive29"
        Me.StartPointPrimitive29.ReferenceToGuid = "8860f947c1bc4093b9411872d7f6729a"
        Me.StartPointPrimitive29.Guid = Nothing
        Me.StartPointPrimitive29.Interaction = Nothing
        '
        'EndPointPrimitive29
        '
        Me.EndPointPrimitive29 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive29.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 1.44, 0.0!, 0.0!)
        Me.EndPointPrimitive29.Name = "EndPointPrimitive29"
        Me.EndPointPrimitive29.ReferenceToGuid = "8860f947c1bc4093b9411872d7f6729a"
        Me.EndPointPrimitive29.Guid = Nothing
        Me.EndPointPrimitive29.Interaction = Nothing
        '
        'StartPointPrimitive3
        '
        Me.StartPointPrimitive3 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.52, 0.24, 0.0!, 0.0!)
        Me.StartPointPrimitive3.Name = "StartPointPrimitive3"
        Me.StartPointPrimitive3.ReferenceToGuid = "51de00fe95434e3dac483a849c209576"
        Me.StartPointPrimitive3.Guid = Nothing
        Me.StartPointPrimitive3.Interaction = Nothing
        '
        'EndPointPrimitive3
        '
        Me.EndPointPrimitive3 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.52, 1.43, 0.0!, 0.0!)
        Me.EndPointPrimitive3.Name = "EndPointPrimitive3"
        Me.EndPointPrimitive3.ReferenceToGuid = "51de00fe95434e3dac483a849c209576"
        Me.EndPointPrimitive3.Guid = Nothing
        Me.EndPointPrimitive3.Interaction = Nothing
        '
        'StartPointPrimitive5
        '
        Me.StartPointPrimitive5 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.87, 0.31, 0.0!, 0.0!)
        Me.StartPointPrimitive5.Name = "StartPointPrimitive5"
        Me.StartPointPrimitive5.ReferenceToGuid = "8a6bd5cbc06f4d9b99bd415f2161ecfd"
        Me.StartPointPrimitive5.Guid = Nothing
        Me.StartPointPrimitive5.Interaction = Nothing
        '
        'EndPointPrimitive5
        '
        Me.EndPointPrimitive5 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.82, 1.43, 0.0!, 0.0!)
        Me.EndPointPrimitive5.Name = "EndPointPrimitive5"
        Me.EndPointPrimitive5.ReferenceToGuid = "8a6bd5cbc06f4d9b99bd415f2161ecfd"
        Me.EndPointPrimitive5.Guid = Nothing
        Me.EndPointPrimitive5.Interaction = Nothing
        '
        'StartPointPrimitive7
        '
        Me.StartPointPrimitive7 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.7, 0.32, 0.0!, 0.0!)
        Me.StartPointPrimitive7.Name = "StartPointPrimitive7"
        Me.StartPointPrimitive7.ReferenceToGuid = "e1c255fc89804691bb732442791b2e38"
        Me.StartPointPrimitive7.Guid = Nothing
        Me.StartPointPrimitive7.Interaction = Nothing
        '
        'EndPointPrimitive7
        '
        Me.EndPointPrimitive7 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive7.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(5.63, 1.43, 0.0!, 0.0!)
        Me.EndPointPrimitive7.Name = "EndPointPrimitive7"
        Me.EndPointPrimitive7.ReferenceToGuid = "e1c255fc89804691bb732442791b2e38"
        Me.EndPointPrimitive7.Guid = Nothing
        Me.EndPointPrimitive7.Interaction = Nothing
        '
        'HorizontalLinePrimitive1
        '
        Me.HorizontalLinePrimitive1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLinePrimitive1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(4.87, 0.52, 2.65, 0.01)
        Me.HorizontalLinePrimitive1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.HorizontalLinePrimitive1.Name = "HorizontalLinePrimitive1"
        Me.HorizontalLinePrimitive1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLinePrimitive1.Guid = Nothing
        Me.HorizontalLinePrimitive1.Interaction = Nothing
        Me.HorizontalLinePrimitive1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'StartPointPrimitive8
        '
        Me.StartPointPrimitive8 = New Stimulsoft.Report.Components.StiStartPointPrimitive()
        Me.StartPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.67, 0.31, 0.0!, 0.0!)
        Me.StartPointPrimitive8.Name = "StartPointPrimitive8"
        Me.StartPointPrimitive8.ReferenceToGuid = "d1fe6c6b78e74b64a25c90fe43e16f74"
        Me.StartPointPrimitive8.Guid = Nothing
        Me.StartPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive8
        '
        Me.EndPointPrimitive8 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive8.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(6.61, 0.51, 0.0!, 0.0!)
        Me.EndPointPrimitive8.Name = "EndPointPrimitive8"
        Me.EndPointPrimitive8.ReferenceToGuid = "d1fe6c6b78e74b64a25c90fe43e16f74"
        Me.EndPointPrimitive8.Guid = Nothing
        Me.EndPointPrimitive8.Interaction = Nothing
        '
        'EndPointPrimitive23
        '
        Me.EndPointPrimitive23 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive23.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(7.52, 0.25, 0.0!, 0.0!)
        Me.EndPointPrimitive23.Name = "EndPointPrimitive23"
        Me.EndPointPrimitive23.ReferenceToGuid = "75a65f89bbda4b61912155e6d26bcd4c"
        Me.EndPointPrimitive23.Guid = Nothing
        Me.EndPointPrimitive23.Interaction = Nothing
        '
        'EndPointPrimitive16
        '
        Me.EndPointPrimitive16 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive16.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.14, 0.51, 0.0!, 0.0!)
        Me.EndPointPrimitive16.Name = "EndPointPrimitive16"
        Me.EndPointPrimitive16.ReferenceToGuid = "cad2b701163b4ed9ae4ef5cc842260a0"
        Me.EndPointPrimitive16.Guid = Nothing
        Me.EndPointPrimitive16.Interaction = Nothing
        '
        'EndPointPrimitive17
        '
        Me.EndPointPrimitive17 = New Stimulsoft.Report.Components.StiEndPointPrimitive()
        Me.EndPointPrimitive17.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(0.38, 0.0!, 0.0!, 0.0!)
        Me.EndPointPrimitive17.Name = "EndPointPrimitive17"
        Me.EndPointPrimitive17.ReferenceToGuid = "10e95095a09c4ed7a7c9783fd0c75dac"
        Me.EndPointPrimitive17.Guid = Nothing
        Me.EndPointPrimitive17.Interaction = Nothing
        '
        'HorizontalLine1
        '
        Me.HorizontalLine1 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine1.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.22, 0.59, 2.41, 0.01)
        Me.HorizontalLine1.Color = System.Drawing.Color.Black
        Me.HorizontalLine1.Guid = "bfc06e8994b749e3b5222aeed599e408"
        Me.HorizontalLine1.Name = "HorizontalLine1"
        Me.HorizontalLine1.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine1.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine1.Interaction = Nothing
        Me.HorizontalLine1.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine3
        '
        Me.HorizontalLine3 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine3.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.4, 0.76, 0.32, 0.01)
        Me.HorizontalLine3.Color = System.Drawing.Color.Black
        Me.HorizontalLine3.Guid = "9ab86d51c0d14b9abd154e0d741a9c99"
        Me.HorizontalLine3.Name = "HorizontalLine3"
        Me.HorizontalLine3.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine3.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine3.Interaction = Nothing
        Me.HorizontalLine3.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine4
        '
        Me.HorizontalLine4 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine4.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(1.88, 0.76, 0.44, 0.01)
        Me.HorizontalLine4.Color = System.Drawing.Color.Black
        Me.HorizontalLine4.Guid = "897f462f0d0641c4ac8717bc4e8f9841"
        Me.HorizontalLine4.Name = "HorizontalLine4"
        Me.HorizontalLine4.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine4.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine4.Interaction = Nothing
        Me.HorizontalLine4.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine5
        '
        Me.HorizontalLine5 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.HorizontalLine5.ClientRectangle = New Stimulsoft.Base.Drawing.RectangleD(2.88, 0.76, 1.74, 0.01)
        Me.HorizontalLine5.Color = System.Drawing.Color.Black
        Me.HorizontalLine5.Guid = "641c627f947b4be780183cff01d8f314"
        Me.HorizontalLine5.Name = "HorizontalLine5"
        Me.HorizontalLine5.Style = Stimulsoft.Base.Drawing.StiPenStyle.Dot
        Me.HorizontalLine5.EndCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        Me.HorizontalLine5.Interaction = Nothing
        Me.HorizontalLine5.StartCap = New Stimulsoft.Base.Drawing.StiCap(10, Stimulsoft.Base.Drawing.StiCapStyle.None, 10, True, System.Drawing.Color.Black)
        '
        'HorizontalLine6
        '
        Me.HorizontalLine6 = New Stimulsoft.Report.Components.StiHorizontalLinePrimitive()
        Me.InitializeComponent5()
    End Sub

End Class
