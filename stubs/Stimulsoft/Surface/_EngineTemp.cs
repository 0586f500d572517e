// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Temporary copy of the surface types (branch h/surface at its commit 48340f2) the engine branch needs to build 002 before the merge; the lead drops it.
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report.Engine;
using Stimulsoft.Report.Print;
using System.Collections.Generic;
using System.Drawing.Printing;
using System.Drawing.Text;
using System.Drawing;
using System;

namespace Stimulsoft.Report.Components
{
    public partial class StiGroupHeaderBand
    {
        public bool KeepGroupTogether { get; set; }
        public bool KeepGroupHeaderTogether { get; set; }
        public bool ResetPageNumber { get; set; }
    }

    public partial class StiDataBand
    {
        public bool CanBreak { get; set; }
        public int Columns { get; set; }
        public double ColumnWidth { get; set; }
        public double ColumnGaps { get; set; }
        /// <summary>Always set to Nothing by the reports.</summary>
        public string BusinessObjectGuid { get; set; }
    }

    public partial class StiPageHeaderBand
    {
        public StiPrintOnType PrintOn { get; set; }
    }

    public partial class StiReportSummaryBand
    {
        public bool KeepReportSummaryTogether { get; set; }
    }

    public partial class StiReportTitleBand
    {
        public string Alias { get; set; }
    }
}

namespace Stimulsoft.Report.BarCodes
{
    public enum StiEanSupplementType { None }
    public enum StiQRCodeErrorCorrectionLevel { Level1 }
    public enum StiQRCodeSize { Automatic }

    public class StiEAN13BarCodeType
    {
        public StiEAN13BarCodeType(double module, double height, StiEanSupplementType supplementType, string supplementCode, bool flag1)
        {
            Module = module;
            Height = height;
            SupplementType = supplementType;
            SupplementCode = supplementCode;
            Flag1 = flag1;
        }

        public double Module { get; set; }
        public double Height { get; set; }
        public StiEanSupplementType SupplementType { get; set; }
        public string SupplementCode { get; set; }
        public bool Flag1 { get; set; }
    }

    public class StiQRCodeBarCodeType
    {
        public StiQRCodeBarCodeType(double module, StiQRCodeErrorCorrectionLevel errorCorrectionLevel, StiQRCodeSize size)
        {
            Module = module;
            ErrorCorrectionLevel = errorCorrectionLevel;
            Size = size;
        }

        public double Module { get; set; }
        public StiQRCodeErrorCorrectionLevel ErrorCorrectionLevel { get; set; }
        public StiQRCodeSize Size { get; set; }
    }

    public partial class StiBarCode
    {
        public bool AutoScale { get; set; }
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        /// <summary>A StiEAN13BarCodeType or a StiQRCodeBarCodeType.</summary>
        public object BarCodeType { get; set; }
        public Font Font { get; set; }
        public StiHorAlignment HorAlignment { get; set; }
    }
}

namespace Stimulsoft.Base.Drawing
{
    /// <summary>A component's place and size, in report units.</summary>
    public struct RectangleD
    {
        public RectangleD(double left, double top, double width, double height)
        {
            Left = left;
            Top = top;
            Width = width;
            Height = height;
        }

        public double Left { get; set; }
        public double Top { get; set; }
        public double Width { get; set; }
        public double Height { get; set; }
    }

    public abstract class StiBrush
    {
    }

    public class StiEmptyBrush : StiBrush
    {
    }

    public class StiSolidBrush : StiBrush
    {
        public StiSolidBrush(Color color)
        {
            Color = color;
        }

        public Color Color { get; set; }
    }

    public class StiGradientBrush : StiBrush
    {
        public StiGradientBrush(Color startColor, Color endColor, double angle)
        {
            StartColor = startColor;
            EndColor = endColor;
            Angle = angle;
        }

        public Color StartColor { get; set; }
        public Color EndColor { get; set; }
        public double Angle { get; set; }
    }

    public class StiGlareBrush : StiBrush
    {
        public StiGlareBrush(Color startColor, Color endColor, double angle, float focus, float scale)
        {
            StartColor = startColor;
            EndColor = endColor;
            Angle = angle;
            Focus = focus;
            Scale = scale;
        }

        public Color StartColor { get; set; }
        public Color EndColor { get; set; }
        public double Angle { get; set; }
        public float Focus { get; set; }
        public float Scale { get; set; }
    }

    /// <summary>The sides a border is drawn on; the reports add them together (Left + Right + Top + Bottom).</summary>
    [System.Flags]
    public enum StiBorderSides
    {
        None = 0,
        Top = 1,
        Left = 2,
        Right = 4,
        Bottom = 8,
        All = Top | Left | Right | Bottom
    }

    public enum StiPenStyle
    {
        Solid,
        Dash,
        Dot,
        DashDotDot
    }

    public class StiBorder
    {
        public StiBorder(StiBorderSides side, Color color, double size, StiPenStyle style, bool dropShadow, double shadowSize, StiBrush shadowBrush)
        {
            Side = side;
            Color = color;
            Size = size;
            Style = style;
            DropShadow = dropShadow;
            ShadowSize = shadowSize;
            ShadowBrush = shadowBrush;
        }

        /// <summary>The conditions handlers switch the sides off per printed row.</summary>
        public StiBorderSides Side { get; set; }
        public Color Color { get; set; }
        public double Size { get; set; }
        public StiPenStyle Style { get; set; }
        public bool DropShadow { get; set; }
        public double ShadowSize { get; set; }
        public StiBrush ShadowBrush { get; set; }
    }

    public enum StiCapStyle
    {
        None = 0
    }

    /// <summary>The end of a line primitive.</summary>
    public class StiCap
    {
        public StiCap(int width, StiCapStyle style, int height, bool fill, Color color)
        {
            Width = width;
            Style = style;
            Height = height;
            Fill = fill;
            Color = color;
        }

        public int Width { get; set; }
        public StiCapStyle Style { get; set; }
        public int Height { get; set; }
        public bool Fill { get; set; }
        public Color Color { get; set; }
    }

    public enum StiTextHorAlignment
    {
        Left = 0,
        Center = 1,
        Right = 2
    }

    public enum StiVertAlignment
    {
        Center = 1,
        Bottom = 2
    }

    /// <summary>Alignment of an image or a bar code in its box.</summary>
    public enum StiHorAlignment
    {
        Center = 1
    }

    public class StiTextOptions
    {
        public StiTextOptions(bool rightToLeft, bool lineLimit, bool wordWrap, float angle, HotkeyPrefix hotkeyPrefix, StringTrimming trimming)
        {
            RightToLeft = rightToLeft;
            LineLimit = lineLimit;
            WordWrap = wordWrap;
            Angle = angle;
            HotkeyPrefix = hotkeyPrefix;
            Trimming = trimming;
        }

        public bool RightToLeft { get; set; }
        public bool LineLimit { get; set; }
        public bool WordWrap { get; set; }
        public float Angle { get; set; }
        public HotkeyPrefix HotkeyPrefix { get; set; }
        public StringTrimming Trimming { get; set; }
    }
}

namespace Stimulsoft.Report.Chart
{
    public enum StiArrowStyle { None }
    public enum StiLabelsPlacement { OneLine }
    public enum StiMarkerAlignment { Center }
    public enum StiShowXAxis { Both }
    public enum StiShowYAxis { Both }
    public enum StiLegendDirection { TopToBottom, BottomToTop, LeftToRight }
    public enum StiChartTitleDock { Top }
    public enum StiSeriesSortType { None }

    public class StiAxisLabels
    {
        public StiAxisLabels(string text1, string text2, string text3, float number1, Font font, bool flag1, StiLabelsPlacement placement, Color color, float number2, StiMarkerAlignment alignment)
        {
            Texts = new[] { text1, text2, text3 };
            Numbers = new[] { number1, number2 };
            Font = font;
            Flag1 = flag1;
            Placement = placement;
            Color = color;
            Alignment = alignment;
        }

        public string[] Texts { get; set; }
        public float[] Numbers { get; set; }
        public Font Font { get; set; }
        public bool Flag1 { get; set; }
        public StiLabelsPlacement Placement { get; set; }
        public Color Color { get; set; }
        public StiMarkerAlignment Alignment { get; set; }
    }

    public class StiAxisRange
    {
        public StiAxisRange(bool auto, double minimum, double maximum)
        {
            Auto = auto;
            Minimum = minimum;
            Maximum = maximum;
        }

        public bool Auto { get; set; }
        public double Minimum { get; set; }
        public double Maximum { get; set; }
    }

    public class StiAxisTitle
    {
        public StiAxisTitle(Font font, string text, Color color, bool flag1, StringAlignment alignment)
        {
            Font = font;
            Text = text;
            Color = color;
            Flag1 = flag1;
            Alignment = alignment;
        }

        public Font Font { get; set; }
        public string Text { get; set; }
        public Color Color { get; set; }
        public bool Flag1 { get; set; }
        public StringAlignment Alignment { get; set; }
    }

    public class StiAxisTicks
    {
        public StiAxisTicks(bool flag1, float number1, bool flag2, float number2, float number3, float number4, float number5)
        {
            Flags = new[] { flag1, flag2 };
            Numbers = new[] { number1, number2, number3, number4, number5 };
        }

        public bool[] Flags { get; set; }
        public float[] Numbers { get; set; }
    }

    public class StiXBottomAxis
    {
        public StiXBottomAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, StiShowXAxis showXAxis, bool flag2, StiLegendDirection direction)
        {
            Labels = labels; Range = range; Title = title; Ticks = ticks; ArrowStyle = arrowStyle;
            LineStyle = lineStyle; LineColor = lineColor; LineWidth = lineWidth; Visible = visible;
            Number1 = number1; Flags = new[] { flag1, flag2 }; ShowXAxis = showXAxis; Direction = direction;
        }

        public StiAxisLabels Labels { get; set; }
        public StiAxisRange Range { get; set; }
        public StiAxisTitle Title { get; set; }
        public StiAxisTicks Ticks { get; set; }
        public StiArrowStyle ArrowStyle { get; set; }
        public StiPenStyle LineStyle { get; set; }
        public Color LineColor { get; set; }
        public float LineWidth { get; set; }
        public bool Visible { get; set; }
        public float Number1 { get; set; }
        public bool[] Flags { get; set; }
        public StiShowXAxis ShowXAxis { get; set; }
        public StiLegendDirection Direction { get; set; }
    }

    public class StiXTopAxis
    {
        public StiXTopAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, bool flag2, StiLegendDirection direction)
        {
            Labels = labels; Range = range; Title = title; Ticks = ticks; ArrowStyle = arrowStyle;
            LineStyle = lineStyle; LineColor = lineColor; LineWidth = lineWidth; Visible = visible;
            Number1 = number1; Flags = new[] { flag1, flag2 }; Direction = direction;
        }

        public StiAxisLabels Labels { get; set; }
        public StiAxisRange Range { get; set; }
        public StiAxisTitle Title { get; set; }
        public StiAxisTicks Ticks { get; set; }
        public StiArrowStyle ArrowStyle { get; set; }
        public StiPenStyle LineStyle { get; set; }
        public Color LineColor { get; set; }
        public float LineWidth { get; set; }
        public bool Visible { get; set; }
        public float Number1 { get; set; }
        public bool[] Flags { get; set; }
        public StiLegendDirection Direction { get; set; }
    }

    public class StiYLeftAxis
    {
        public StiYLeftAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, StiShowYAxis showYAxis, StiLegendDirection direction)
        {
            Labels = labels; Range = range; Title = title; Ticks = ticks; ArrowStyle = arrowStyle;
            LineStyle = lineStyle; LineColor = lineColor; LineWidth = lineWidth; Visible = visible;
            Number1 = number1; Flag1 = flag1; ShowYAxis = showYAxis; Direction = direction;
        }

        public StiAxisLabels Labels { get; set; }
        public StiAxisRange Range { get; set; }
        public StiAxisTitle Title { get; set; }
        public StiAxisTicks Ticks { get; set; }
        public StiArrowStyle ArrowStyle { get; set; }
        public StiPenStyle LineStyle { get; set; }
        public Color LineColor { get; set; }
        public float LineWidth { get; set; }
        public bool Visible { get; set; }
        public float Number1 { get; set; }
        public bool Flag1 { get; set; }
        public StiShowYAxis ShowYAxis { get; set; }
        public StiLegendDirection Direction { get; set; }
    }

    public class StiYRightAxis
    {
        public StiYRightAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, StiLegendDirection direction)
        {
            Labels = labels; Range = range; Title = title; Ticks = ticks; ArrowStyle = arrowStyle;
            LineStyle = lineStyle; LineColor = lineColor; LineWidth = lineWidth; Visible = visible;
            Number1 = number1; Flag1 = flag1; Direction = direction;
        }

        public StiAxisLabels Labels { get; set; }
        public StiAxisRange Range { get; set; }
        public StiAxisTitle Title { get; set; }
        public StiAxisTicks Ticks { get; set; }
        public StiArrowStyle ArrowStyle { get; set; }
        public StiPenStyle LineStyle { get; set; }
        public Color LineColor { get; set; }
        public float LineWidth { get; set; }
        public bool Visible { get; set; }
        public float Number1 { get; set; }
        public bool Flag1 { get; set; }
        public StiLegendDirection Direction { get; set; }
    }

    /// <summary>Major and minor grid lines: colour, pen style and whether shown, then a number.</summary>
    public class StiGridLinesHor
    {
        public StiGridLinesHor(Color color, StiPenStyle style, bool visible, Color minorColor, StiPenStyle minorStyle, bool minorVisible, int number1)
        {
            Color = color; Style = style; Visible = visible;
            MinorColor = minorColor; MinorStyle = minorStyle; MinorVisible = minorVisible; Number1 = number1;
        }

        public Color Color { get; set; }
        public StiPenStyle Style { get; set; }
        public bool Visible { get; set; }
        public Color MinorColor { get; set; }
        public StiPenStyle MinorStyle { get; set; }
        public bool MinorVisible { get; set; }
        public int Number1 { get; set; }
    }

    public class StiGridLinesVert
    {
        public StiGridLinesVert(Color color, StiPenStyle style, bool visible, Color minorColor, StiPenStyle minorStyle, bool minorVisible, int number1)
        {
            Color = color; Style = style; Visible = visible;
            MinorColor = minorColor; MinorStyle = minorStyle; MinorVisible = minorVisible; Number1 = number1;
        }

        public Color Color { get; set; }
        public StiPenStyle Style { get; set; }
        public bool Visible { get; set; }
        public Color MinorColor { get; set; }
        public StiPenStyle MinorStyle { get; set; }
        public bool MinorVisible { get; set; }
        public int Number1 { get; set; }
    }

    public class StiInterlacingHor
    {
        public StiInterlacingHor(StiBrush brush, bool visible)
        {
            Brush = brush;
            Visible = visible;
        }

        public StiBrush Brush { get; set; }
        public bool Visible { get; set; }
    }

    public class StiInterlacingVert
    {
        public StiInterlacingVert(StiBrush brush, bool visible)
        {
            Brush = brush;
            Visible = visible;
        }

        public StiBrush Brush { get; set; }
        public bool Visible { get; set; }
    }

    public class StiClusteredBarArea
    {
        public StiChart Chart { get; set; }
        public Color BorderColor { get; set; }
        public StiBrush Brush { get; set; }
        public StiGridLinesHor GridLinesHor { get; set; }
        public StiGridLinesHor GridLinesHorRight { get; set; }
        public StiGridLinesVert GridLinesVert { get; set; }
        public StiInterlacingHor InterlacingHor { get; set; }
        public StiInterlacingVert InterlacingVert { get; set; }
        public StiXBottomAxis XAxis { get; set; }
        public StiXTopAxis XTopAxis { get; set; }
        public StiYLeftAxis YAxis { get; set; }
        public StiYRightAxis YRightAxis { get; set; }
    }

    public class StiLegend
    {
        public StiChart Chart { get; set; }
        public Color BorderColor { get; set; }
        public StiBrush Brush { get; set; }
        public Font Font { get; set; }
        public Color LabelsColor { get; set; }
        public Size MarkerSize { get; set; }
        public Color TitleColor { get; set; }
        public Font TitleFont { get; set; }
        public bool Visible { get; set; }
    }

    public class StiCenterAxisLabels
    {
        public StiChart Chart { get; set; }
        public Color BorderColor { get; set; }
        public StiBrush Brush { get; set; }
        public Font Font { get; set; }
        public Color LabelColor { get; set; }
        public Size MarkerSize { get; set; }
        public bool PreventIntersection { get; set; }
        public string ValueTypeSeparator { get; set; }
    }

    public class StiChartTitle
    {
        public StiChartTitle(Font font, string text, StiBrush brush, bool flag1, StringAlignment alignment, StiChartTitleDock dock, double number1, bool flag2)
        {
            Font = font; Text = text; Brush = brush; Alignment = alignment; Dock = dock;
            Number1 = number1; Flags = new[] { flag1, flag2 };
        }

        public Font Font { get; set; }
        public string Text { get; set; }
        public StiBrush Brush { get; set; }
        public StringAlignment Alignment { get; set; }
        public StiChartTitleDock Dock { get; set; }
        public double Number1 { get; set; }
        public bool[] Flags { get; set; }
    }

    public class StiStyle01
    {
    }

    /// <summary>A chart series: the columns it reads are kept as names, nothing is drawn.</summary>
    public partial class StiSeries
    {
        public StiChart Chart { get; set; }
        public string ArgumentDataColumn { get; set; }
        public string ValueDataColumn { get; set; }
        public Color BorderColor { get; set; }
        public StiBrush Brush { get; set; }
        public StiCenterAxisLabels SeriesLabels { get; set; }
        public StiSeriesSortType SortBy { get; set; }
    }

    public partial class StiClusteredBarSeries : StiSeries
    {
        public float Width { get; set; }
    }

    public partial class StiChart
    {
        public bool AllowApplyStyle { get; set; }
        public string CustomStyleName { get; set; }
        public StiClusteredBarArea Area { get; set; }
        public StiLegend Legend { get; set; }
        public StiCenterAxisLabels SeriesLabels { get; set; }
        public StiStyle01 Style { get; set; }
        public StiChartTitle Title { get; set; }
        public List<StiSeries> Series { get; } = new List<StiSeries>();
    }
}

namespace Stimulsoft.Report.Components
{
    /// <summary>The conditions handlers reach a component's border, brush and text brush through these.</summary>
    public interface IStiBorder
    {
        StiBorder Border { get; set; }
    }

    public interface IStiBrush
    {
        StiBrush Brush { get; set; }
    }

    public interface IStiTextBrush
    {
        StiBrush TextBrush { get; set; }
    }

    public class StiMargins
    {
        public StiMargins(double left, double right, double top, double bottom)
        {
            Left = left;
            Right = right;
            Top = top;
            Bottom = bottom;
        }

        public double Left { get; set; }
        public double Right { get; set; }
        public double Top { get; set; }
        public double Bottom { get; set; }
    }

    /// <summary>What a text was built from in the designer; stored only.</summary>
    public enum StiSystemTextType
    {
        Expression,
        DataColumn,
        SystemVariables,
        Totals,
        Variable
    }

    public enum StiTextQuality
    {
        Wysiwyg
    }

    public enum StiPageOrientation
    {
        Landscape = 1
    }

    public enum StiPrintOnType
    {
        OnlyFirstPage = 1
    }

    /// <summary>How a group header orders its groups; Ascending unless a report sets another.</summary>
    public enum StiGroupSortDirection
    {
        Ascending,
        Descending,
        None
    }

    /// <summary>Which parts of a font and colours a condition may change; the reports pass 255 for all of them.</summary>
    [System.Flags]
    public enum StiConditionPermissions
    {
        Font = 1,
        FontSize = 2,
        FontStyleBold = 4,
        FontStyleItalic = 8,
        FontStyleUnderline = 16,
        FontStyleStrikeout = 32,
        TextColor = 64,
        BackColor = 128,
        All = 255
    }

    public class StiWatermark
    {
        public Font Font { get; set; }
        public Image Image { get; set; }
        public bool ShowBehind { get; set; }
        public StiBrush TextBrush { get; set; }
    }

    public class StiPrimitive : StiComponent
    {
    }

    public class StiLinePrimitive : StiPrimitive
    {
        public Color Color { get; set; }
        public StiPenStyle Style { get; set; }
        public double Size { get; set; }
    }

    public class StiHorizontalLinePrimitive : StiLinePrimitive
    {
        public StiCap StartCap { get; set; }
        public StiCap EndCap { get; set; }
    }

    public class StiVerticalLinePrimitive : StiLinePrimitive
    {
        public StiCap StartCap { get; set; }
        public StiCap EndCap { get; set; }
    }

    public class StiRectanglePrimitive : StiLinePrimitive
    {
    }

    /// <summary>A point that ties a vertical line or rectangle to a band by the Guid of that line.</summary>
    public class StiPointPrimitive : StiPrimitive
    {
        public string ReferenceToGuid { get; set; }
    }

    public class StiStartPointPrimitive : StiPointPrimitive
    {
    }

    public class StiEndPointPrimitive : StiPointPrimitive
    {
    }

    public class StiShape : StiComponent
    {
        public Color BorderColor { get; set; }
        /// <summary>One of the ShapeTypes classes.</summary>
        public object ShapeType { get; set; }
    }
}

namespace Stimulsoft.Report.Components.ShapeTypes
{
    public enum StiShapeDirection
    {
        Up
    }

    public class StiRectangleShapeType
    {
    }

    public class StiOvalShapeType
    {
    }

    public class StiTriangleShapeType
    {
        public StiTriangleShapeType(StiShapeDirection direction)
        {
            Direction = direction;
        }

        public StiShapeDirection Direction { get; set; }
    }
}

namespace Stimulsoft.Base.Context
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Base.Localization
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Controls.Win.DotNetBar
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Components.Table
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.CrossTab
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Design
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Dialogs
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Maps
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Options
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Styles
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Table
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report.Units
{
    internal static class ImportedNamespace
    {
    }
}

namespace Stimulsoft.Report
{
    public enum StiReportUnitType
    {
        Centimeters,
        Inches,
        Millimeters
    }

    public enum StiReportLanguageType
    {
        CSharp,
        VB
    }

    public partial class StiReport
    {
        public string ReportName { get; set; }
        public string ReportAlias { get; set; }
        public string ReportAuthor { get; set; }
        public string ReportDescription { get; set; }
        public string ReportGuid { get; set; }
        public string ReportFile { get; set; }
        public string ReportVersion { get; set; }
        public DateTime ReportCreated { get; set; }
        public DateTime ReportChanged { get; set; }
        public StiReportUnitType ReportUnit { get; set; }
        public StiReportLanguageType ScriptLanguage { get; set; }
        public string[] ReferencedAssemblies { get; set; }
        public int PreviewSettings { get; set; }
        public bool NeedsCompiling { get; set; }
        public StiEngineVersion EngineVersion { get; set; }
        public StiPrinterSettings PrinterSettings { get; set; }
        /// <summary>The reports list their Sum services here; they call the services themselves.</summary>
        public object[] AggregateFunctions { get; set; }
    }
}

namespace Stimulsoft.Report.Engine
{
    public enum StiEngineVersion
    {
        EngineV2 = 2
    }
}

namespace Stimulsoft.Report.Print
{
    /// <summary>The reports make one and hand it to the report unchanged.</summary>
    public class StiPrinterSettings
    {
    }
}

namespace Stimulsoft.Report.Components
{
    public partial class StiComponent : IStiBorder, IStiBrush
    {
        public RectangleD ClientRectangle { get; set; }

        /// <summary>The handlers move a component by its edges (Left +=, Top =, Width +=, Height =).</summary>
        public double Left
        {
            get { return ClientRectangle.Left; }
            set { ClientRectangle = new RectangleD(value, Top, Width, Height); }
        }

        public double Top
        {
            get { return ClientRectangle.Top; }
            set { ClientRectangle = new RectangleD(Left, value, Width, Height); }
        }

        public double Width
        {
            get { return ClientRectangle.Width; }
            set { ClientRectangle = new RectangleD(Left, Top, value, Height); }
        }

        public double Height
        {
            get { return ClientRectangle.Height; }
            set { ClientRectangle = new RectangleD(Left, Top, Width, value); }
        }

        public string Guid { get; set; }
        /// <summary>Always set to Nothing by the reports.</summary>
        public object Interaction { get; set; }
        public StiBorder Border { get; set; }
        public StiBrush Brush { get; set; }
        public bool CanGrow { get; set; }
        public bool CanShrink { get; set; }
        public bool GrowToHeight { get; set; }
    }
}

namespace Stimulsoft.Report.Components
{
    public partial class StiImage
    {
        public bool AspectRatio { get; set; }
        public bool Stretch { get; set; }
        public Image Image { get; set; }
        public StiHorAlignment HorAlignment { get; set; }
    }
}

namespace Stimulsoft.Report.Components
{
    public partial class StiPage
    {
        public double PageHeight { get; set; }
        public double PageWidth { get; set; }
        public PaperKind PaperSize { get; set; }
        public StiMargins Margins { get; set; }
        public StiPageOrientation Orientation { get; set; }
        public bool TitleBeforeHeader { get; set; }
        public bool UnlimitedHeight { get; set; }
        public bool LargeHeight { get; set; }
        /// <summary>Always set to Nothing by the reports.</summary>
        public object ExcelSheetValue { get; set; }
        public StiWatermark Watermark { get; set; }
    }
}

namespace Stimulsoft.Report.Components
{
    public partial class StiText : IStiTextBrush
    {
        public Font Font { get; set; }
        public StiBrush TextBrush { get; set; }
        public StiTextHorAlignment HorAlignment { get; set; }
        public StiVertAlignment VertAlignment { get; set; }
        public StiMargins Margins { get; set; }
        public StiTextOptions TextOptions { get; set; }
        public StiTextQuality TextQuality { get; set; }
        public StiSystemTextType Type { get; set; }
        public bool AutoWidth { get; set; }
        public bool ShrinkFontToFit { get; set; }
        public float ShrinkFontToFitMinimumSize { get; set; }
    }
}
