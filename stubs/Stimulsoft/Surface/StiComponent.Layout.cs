// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Layout members that every kind of component is given in InitializeComponent: place, border, brush, growing.
using Stimulsoft.Base.Drawing;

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
