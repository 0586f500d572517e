// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;

namespace Stimulsoft.Report.Dictionary
{
    /// <summary>The string functions the report expressions call; a null string counts as "".</summary>
    public static partial class StiFunctionsStrings
    {
        public static int Length(string value)
        {
            return (value ?? "").Length;
        }

        public static string Trim(string value)
        {
            return (value ?? "").Trim();
        }

        public static string Replace(string value, string oldValue, string newValue)
        {
            return (value ?? "").Replace(oldValue, newValue ?? "");
        }

        public static string Substring(string value, int startIndex, int length)
        {
            return (value ?? "").Substring(startIndex, length);
        }

        public static string ToUpperCase(string value)
        {
            return (value ?? "").ToUpperInvariant();
        }
    }

    public static partial class StiFunctionsDate
    {
        public static int Year(DateTime date)
        {
            return date.Year;
        }
    }
}
