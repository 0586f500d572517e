// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Layout members of a text box.
using System.Drawing;
using Stimulsoft.Base.Drawing;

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
        public string NullValue { get; set; }
        public bool ProcessAtEnd { get; set; }
    }
}
