// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Layout and paging settings the reports set on bands; stored only.
namespace Stimulsoft.Report.Components
{
    public partial class StiGroupHeaderBand
    {
        public bool KeepGroupTogether { get; set; }
        public bool KeepGroupHeaderTogether { get; set; }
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
