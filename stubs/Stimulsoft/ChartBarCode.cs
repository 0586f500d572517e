// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Events;

namespace Stimulsoft.Report.Chart
{
    /// <summary>A chart: nothing is drawn, its copy prints each series' "argument: value" pairs.</summary>
    public partial class StiChart : StiComponent
    {
        internal string ValuesText;
        internal override string PrintedText { get { return ValuesText; } }
    }

    public partial class StiSeries
    {
        public event StiGetTitleEventHandler GetTitle;
    }
}

namespace Stimulsoft.Report.BarCodes
{
    /// <summary>A bar code: nothing is drawn, its copy prints the code GetBarCode gives.</summary>
    public partial class StiBarCode : StiComponent
    {
        public event StiValueEventHandler GetBarCode;

        internal string CodeValue;
        internal override string PrintedText { get { return CodeValue; } }

        internal string InvokeGetBarCode(object sender)
        {
            var e = new StiValueEventArgs();
            if (GetBarCode != null) GetBarCode(sender, e);
            return e.Value == null ? null : System.Convert.ToString(e.Value, System.Globalization.CultureInfo.InvariantCulture);
        }
    }
}
