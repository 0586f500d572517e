// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Layout members of an image box; the picture is kept, not drawn.
using System.Drawing;
using Stimulsoft.Base.Drawing;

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
