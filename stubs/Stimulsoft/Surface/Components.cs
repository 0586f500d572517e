// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Stimulsoft.Report.Components: the layout types the reports build (margins, watermark, primitives, shapes) and the enums they set.
using System.Drawing;
using Stimulsoft.Base.Drawing;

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
