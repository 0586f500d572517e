// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Stimulsoft.Report.Chart: the chart settings the reports build (area, axes, legend, series, labels, style, title).
// Nothing is drawn: every setting is kept as given. Where a call passes a bare number or flag whose meaning
// the reports do not show, it is kept under a plain positional name.
using System.Collections.Generic;
using System.Drawing;
using Stimulsoft.Base.Drawing;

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

    /// <summary>What every axis stores: labels, range, title, ticks and line, then a number, a flag and the direction.</summary>
    public abstract class StiAxis
    {
        protected StiAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, StiLegendDirection direction)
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

    public class StiXBottomAxis : StiAxis
    {
        public StiXBottomAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, StiShowXAxis showXAxis, bool flag2, StiLegendDirection direction)
            : base(labels, range, title, ticks, arrowStyle, lineStyle, lineColor, lineWidth, visible, number1, flag1, direction)
        {
            ShowXAxis = showXAxis; Flag2 = flag2;
        }

        public StiShowXAxis ShowXAxis { get; set; }
        public bool Flag2 { get; set; }
    }

    public class StiXTopAxis : StiAxis
    {
        public StiXTopAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, bool flag2, StiLegendDirection direction)
            : base(labels, range, title, ticks, arrowStyle, lineStyle, lineColor, lineWidth, visible, number1, flag1, direction)
        {
            Flag2 = flag2;
        }

        public bool Flag2 { get; set; }
    }

    public class StiYLeftAxis : StiAxis
    {
        public StiYLeftAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, StiShowYAxis showYAxis, StiLegendDirection direction)
            : base(labels, range, title, ticks, arrowStyle, lineStyle, lineColor, lineWidth, visible, number1, flag1, direction)
        {
            ShowYAxis = showYAxis;
        }

        public StiShowYAxis ShowYAxis { get; set; }
    }

    public class StiYRightAxis : StiAxis
    {
        public StiYRightAxis(StiAxisLabels labels, StiAxisRange range, StiAxisTitle title, StiAxisTicks ticks, StiArrowStyle arrowStyle, StiPenStyle lineStyle, Color lineColor, float lineWidth, bool visible, float number1, bool flag1, StiLegendDirection direction)
            : base(labels, range, title, ticks, arrowStyle, lineStyle, lineColor, lineWidth, visible, number1, flag1, direction)
        {
        }
    }

    /// <summary>Major and minor grid lines: colour, pen style and whether shown, then a number.</summary>
    public abstract class StiGridLines
    {
        protected StiGridLines(Color color, StiPenStyle style, bool visible, Color minorColor, StiPenStyle minorStyle, bool minorVisible, int number1)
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

    public class StiGridLinesHor : StiGridLines
    {
        public StiGridLinesHor(Color color, StiPenStyle style, bool visible, Color minorColor, StiPenStyle minorStyle, bool minorVisible, int number1)
            : base(color, style, visible, minorColor, minorStyle, minorVisible, number1) { }
    }

    public class StiGridLinesVert : StiGridLines
    {
        public StiGridLinesVert(Color color, StiPenStyle style, bool visible, Color minorColor, StiPenStyle minorStyle, bool minorVisible, int number1)
            : base(color, style, visible, minorColor, minorStyle, minorVisible, number1) { }
    }

    /// <summary>Interlaced strips: their brush and whether shown.</summary>
    public abstract class StiInterlacing
    {
        protected StiInterlacing(StiBrush brush, bool visible)
        {
            Brush = brush;
            Visible = visible;
        }

        public StiBrush Brush { get; set; }
        public bool Visible { get; set; }
    }

    public class StiInterlacingHor : StiInterlacing
    {
        public StiInterlacingHor(StiBrush brush, bool visible) : base(brush, visible) { }
    }

    public class StiInterlacingVert : StiInterlacing
    {
        public StiInterlacingVert(StiBrush brush, bool visible) : base(brush, visible) { }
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
        public string[] Sort { get; set; }
        public Stimulsoft.Report.Components.StiComponent MasterComponent { get; set; }
    }
}
