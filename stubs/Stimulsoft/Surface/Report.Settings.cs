// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; layout is stored, nothing is drawn.
// Stimulsoft.Report: what the reports record about themselves (names, dates, units, language, printer settings); stored only.
using System;
using Stimulsoft.Report.Engine;
using Stimulsoft.Report.Print;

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
