// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;
using System.Collections.Generic;
using Stimulsoft.Report.Components.TextFormats;
using Stimulsoft.Report.Events;

namespace Stimulsoft.Report.Components
{
    /// <summary>Computes the final text of a printed copy (the "..._GetValue_End" functions).</summary>
    public delegate string StiGetValue(StiComponent sender);

    /// <summary>A component that prints a text, asked for through GetValue.</summary>
    public partial class StiSimpleText : StiComponent
    {
        /// <summary>Copies still holding their "#%#" placeholder (kept on the designed component).</summary>
        internal List<StiSimpleText> Placeholders = new List<StiSimpleText>();
        /// <summary>The last getter given to SetText; fills copies printed after it at the end of the report.</summary>
        internal StiGetValue LastGetter;

        public string TextValue { get; set; }

        internal override string PrintedText { get { return TextValue ?? ""; } }

        public event StiGetValueEventHandler GetValue;

        /// <summary>The handler's answer, or null when no handler is hooked (the copy keeps its TextValue).</summary>
        internal StiGetValueEventArgs InvokeGetValue(object sender)
        {
            if (GetValue == null) return null;
            var e = new StiGetValueEventArgs();
            GetValue(sender, e);
            return e;
        }

        /// <summary>
        /// Fills every printed copy still holding its placeholder with the getter's text; the getter
        /// sees PageNumber/TotalPageCount of the copy's page.
        /// </summary>
        public void SetText(StiGetValue getValue)
        {
            var designed = (StiSimpleText)(Template ?? this);
            designed.LastGetter = getValue;
            var report = designed.Report;
            int pageNumber = report == null ? 0 : report.PageNumber, totalPageCount = report == null ? 0 : report.TotalPageCount;
            foreach (var copy in designed.Placeholders.ToArray())
            {
                if (report != null) report.SetPageNumberOf(copy);
                copy.TextValue = getValue(copy);
            }
            designed.Placeholders.Clear();
            if (report != null) { report.PageNumber = pageNumber; report.TotalPageCount = totalPageCount; }
        }

        internal override StiComponent MakeCopy()
        {
            var copy = (StiSimpleText)base.MakeCopy();
            copy.Placeholders = null;
            copy.LastGetter = null;
            return copy;
        }
    }

    public partial class StiText : StiSimpleText
    {
        private StiFormatService textFormat;

        /// <summary>The format the GetValue handlers call (TextFormat.Format); general when none is set.</summary>
        public StiFormatService TextFormat
        {
            get
            {
                if (textFormat == null) TextFormat = new StiFormatService();
                return textFormat;
            }
            set
            {
                textFormat = value;
                if (value != null) value.Component = this;
            }
        }
    }

    /// <summary>An image; its GetImageData handler runs, nothing is drawn.</summary>
    public partial class StiImage : StiComponent
    {
        public event StiGetImageDataEventHandler GetImageData;

        internal void InvokeGetImageData(object sender)
        {
            if (GetImageData != null) GetImageData(sender, new StiGetImageDataEventArgs());
        }
    }

    /// <summary>The conditions handlers' call: the font is stored on the component.</summary>
    public static partial class StiConditionHelper
    {
        public static void ApplyFont(object sender, System.Drawing.Font font, StiConditionPermissions permissions)
        {
            var text = sender as StiText;
            if (text != null) text.Font = font;
        }
    }
}
