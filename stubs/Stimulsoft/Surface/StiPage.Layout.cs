// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Layout members of a page: paper, margins, orientation, watermark.
using System.Drawing.Printing;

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
