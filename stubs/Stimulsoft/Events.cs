// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;

namespace Stimulsoft.Report.Events
{
    /// <summary>Asks a text component for its printed text.</summary>
    public partial class StiGetValueEventArgs : EventArgs
    {
        public string Value { get; set; }
        /// <summary>Keeps the "#%#..." text on the printed copy until SetText fills it.</summary>
        public bool StoreToPrinted { get; set; }
    }
    public delegate void StiGetValueEventHandler(object sender, StiGetValueEventArgs e);

    /// <summary>Asks for a value: a group header's key, a bar code's code.</summary>
    public partial class StiValueEventArgs : EventArgs
    {
        public object Value { get; set; }
    }
    public delegate void StiValueEventHandler(object sender, StiValueEventArgs e);

    /// <summary>Asks whether the data band's current row prints.</summary>
    public partial class StiFilterEventArgs : EventArgs
    {
        public bool Value { get; set; }
    }
    public delegate void StiFilterEventHandler(object sender, StiFilterEventArgs e);

    /// <summary>Asks an image component for its image.</summary>
    public partial class StiGetImageDataEventArgs : EventArgs
    {
        public System.Drawing.Image Value { get; set; }
    }
    public delegate void StiGetImageDataEventHandler(object sender, StiGetImageDataEventArgs e);

    /// <summary>Asks a chart series for its title.</summary>
    public partial class StiGetTitleEventArgs : EventArgs
    {
        public string Value { get; set; }
    }
    public delegate void StiGetTitleEventHandler(object sender, StiGetTitleEventArgs e);
}
