// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;
using System.Data;
using System.Globalization;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Engine;

namespace Stimulsoft.Report
{
    /// <summary>The base of every report class: its pages, data, system variables and the engine that renders it.</summary>
    public partial class StiReport
    {
        public StiReport()
        {
            Dictionary = new StiDictionary();
            Pages = new StiPagesCollection();
            RenderedPages = new StiPagesCollection();
            Engine = new StiEngine(this);
        }

        public StiDictionary Dictionary { get; private set; }
        public StiDataSourcesCollection DataSources { get { return Dictionary.DataSources; } }
        public StiPagesCollection Pages { get; private set; }
        public StiPagesCollection RenderedPages { get; private set; }
        public StiEngine Engine { get; private set; }

        public event EventHandler BeginRender;
        public event EventHandler EndRender;
        internal void InvokeBeginRender() { if (BeginRender != null) BeginRender(this, EventArgs.Empty); }
        internal void InvokeEndRender() { if (EndRender != null) EndRender(this, EventArgs.Empty); }

        // System variables, as the engine keeps them while it prints.
        public int PageNumber { get; internal set; }
        public int TotalPageCount { get; internal set; }
        /// <summary>The printed row's number within its group.</summary>
        public int Line { get; internal set; }
        /// <summary>The printed row's number within its data band.</summary>
        public int LineThrough { get; internal set; }
        public DateTime Time { get { return DateTime.Now; } }
        public DateTime Today { get { return DateTime.Today; } }

        /// <summary>Binds each table of the set to the data source of the same name.</summary>
        public void RegData(DataSet dataSet)
        {
            foreach (DataTable table in dataSet.Tables)
            {
                var source = DataSources[table.TableName];
                if (source != null) source.Bind(table);
            }
        }

        /// <summary>Prints the pages into RenderedPages.</summary>
        public void Render()
        {
            Engine.Run();
        }

        /// <summary>PageNumber/TotalPageCount as seen by a printed copy (its own page), counted from the last ResetPageNumber to the next.</summary>
        internal void SetPageNumberOf(StiComponent copy)
        {
            if (copy.RenderedPage == null) return;
            int index = RenderedPages.IndexOf(copy.RenderedPage), first = 0, next = RenderedPages.Count;
            if (index >= 0)
            {
                for (first = index; first > 0 && !RenderedPages[first].ResetsPageNumber; first--) { }
                for (next = index + 1; next < RenderedPages.Count && !RenderedPages[next].ResetsPageNumber; next++) { }
                PageNumber = index - first + 1;
            }
            TotalPageCount = next - first;
        }

        /// <summary>Converts a value to the type (a Nullable type: to its underlying type): strings with the invariant culture; DBNull/Nothing to the type's default ("" for strings) when convertNulls.</summary>
        public static object ChangeType(object value, Type conversionType, bool convertNulls)
        {
            if (value == null || value == DBNull.Value)
            {
                if (!convertNulls) return value;
                if (conversionType == typeof(string)) return "";
                return conversionType.IsValueType ? Activator.CreateInstance(conversionType) : null;
            }
            if (conversionType == typeof(object) || conversionType.IsInstanceOfType(value)) return value;
            var underlying = Nullable.GetUnderlyingType(conversionType);
            if (underlying != null) return ChangeType(value, underlying, convertNulls);
            var inv = CultureInfo.InvariantCulture;
            var text = value as string;
            if (text != null)
            {
                if (conversionType == typeof(DateTime)) return text.Trim() == "" ? DateTime.MinValue : DateTime.Parse(text, inv);
                if (conversionType.IsValueType && text.Trim() == "") return Activator.CreateInstance(conversionType);
                if (conversionType == typeof(bool) && (text == "0" || text == "1")) return text == "1";
                if (conversionType == typeof(TimeSpan)) return TimeSpan.Parse(text, inv);
                if (conversionType == typeof(Guid)) return new Guid(text);
            }
            if (conversionType == typeof(string)) return ToString(null, value, true);
            return Convert.ChangeType(value, conversionType, inv);
        }

        /// <summary>The text of a value as printed: "" for null, numbers and dates with the invariant culture.</summary>
        public static string ToString(object sender, object value, bool allowExcelCheck)
        {
            if (value == null || value == DBNull.Value) return "";
            if (value is DateTime) return ((DateTime)value).ToString(CultureInfo.InvariantCulture);
            return Convert.ToString(value, CultureInfo.InvariantCulture);
        }

        /// <summary>The same, called on the report object (this.ToString(sender, value, true) in the C# reports).</summary>
        public string ToString(object sender, object value, bool? allowExcelCheck)
        {
            return ToString(sender, value, allowExcelCheck == true);
        }

        public object CheckExcelValue(object sender, object value)
        {
            return value;
        }

        public object IIF(bool condition, object truePart, object falsePart)
        {
            return condition ? truePart : falsePart;
        }

        public decimal IIF(bool condition, decimal truePart, decimal falsePart)
        {
            return condition ? truePart : falsePart;
        }

        public DateTime ParseDateTime(string value)
        {
            return DateTime.Parse(value, CultureInfo.InvariantCulture);
        }
    }

    public static partial class StiNullValuesHelper
    {
        /// <summary>True when the current row of "source.column" holds no value.</summary>
        public static bool IsNull(StiReport report, string dataColumn)
        {
            int dot = dataColumn.IndexOf('.');
            var source = report.Dictionary.DataSources[dataColumn.Substring(0, dot)];
            if (source == null) return true;
            var value = source[dataColumn.Substring(dot + 1)];
            return value == null || value == DBNull.Value;
        }
    }
}
