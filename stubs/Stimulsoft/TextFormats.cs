// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;
using System.Globalization;
using System.Reflection;
using Stimulsoft.Report.Components;

namespace Stimulsoft.Report.Components.TextFormats
{
    /// <summary>
    /// A text's format, as the GetValue handlers call it (Text.TextFormat.Format(value)). The base
    /// one prints the value as it is; the separators given to a format are used as given, with the
    /// invariant culture otherwise.
    /// </summary>
    public partial class StiFormatService
    {
        protected static readonly CultureInfo Invariant = CultureInfo.InvariantCulture;

        /// <summary>The text that owns this format.</summary>
        internal StiComponent Component;

        public virtual string Format(object value)
        {
            return StiReport.ToString(Component, value, true);
        }

        /// <summary>The value as a decimal, or null when it is not a number.</summary>
        protected static decimal? ToDecimal(object value)
        {
            if (value == null || value == DBNull.Value) return null;
            if (value is string)
            {
                decimal d;
                return decimal.TryParse((string)value, NumberStyles.Any, Invariant, out d) ? d : (decimal?)null;
            }
            try { return Convert.ToDecimal(value, Invariant); }
            catch (Exception ex) when (ex is InvalidCastException || ex is FormatException || ex is OverflowException) { return null; }
        }

        /// <summary>A string that reads as a date becomes that date; any other value stays as it is.</summary>
        protected static object AsDate(object value)
        {
            DateTime parsed;
            var text = value as string;
            return text != null && DateTime.TryParse(text, Invariant, DateTimeStyles.None, out parsed) ? parsed : value;
        }

        /// <summary>The value rounded to the digits, with the given separators and negative pattern (.NET's numbering: 0 "(n)", 1 "-n", 2 "- n", 3 "n-", 4 "n -").</summary>
        protected static string FormatNumber(decimal number, int negativePattern, string decimalSeparator, int decimalDigits, string groupSeparator, int groupSize)
        {
            var info = (NumberFormatInfo)Invariant.NumberFormat.Clone();
            info.NumberDecimalSeparator = string.IsNullOrEmpty(decimalSeparator) ? "." : decimalSeparator;
            info.NumberGroupSeparator = groupSeparator ?? "";
            info.NumberGroupSizes = new[] { groupSize > 0 && !string.IsNullOrEmpty(groupSeparator) ? groupSize : 0 };
            info.NumberNegativePattern = negativePattern >= 0 && negativePattern <= 4 ? negativePattern : 1;
            var rounded = Math.Round(number, decimalDigits, MidpointRounding.AwayFromZero);
            return rounded.ToString("N" + decimalDigits, info);
        }
    }

    public partial class StiNumberFormatService : StiFormatService
    {
        public StiNumberFormatService(int negativePattern, string decimalSeparator, int decimalDigits, string groupSeparator, int groupSize, bool useGroupSeparator, bool option, string nullDisplay)
        {
            NegativePattern = negativePattern;
            DecimalSeparator = decimalSeparator;
            DecimalDigits = decimalDigits;
            GroupSeparator = groupSeparator;
            GroupSize = groupSize;
            UseGroupSeparator = useGroupSeparator;
            Option = option;
            NullDisplay = nullDisplay;
        }

        public int NegativePattern { get; set; }
        public string DecimalSeparator { get; set; }
        public int DecimalDigits { get; set; }
        public string GroupSeparator { get; set; }
        public int GroupSize { get; set; }
        public bool UseGroupSeparator { get; set; }
        public bool Option { get; set; }
        public string NullDisplay { get; set; }

        /// <summary>A number with the digits and separators, grouped only when UseGroupSeparator; null prints NullDisplay; a non-number prints as it is.</summary>
        public override string Format(object value)
        {
            if (value == null || value == DBNull.Value) return NullDisplay;
            var number = ToDecimal(value);
            if (number == null) return base.Format(value);
            return FormatNumber(number.Value, NegativePattern, DecimalSeparator, DecimalDigits, GroupSeparator, UseGroupSeparator ? GroupSize : 0);
        }
    }

    /// <summary>A fraction as a percentage (0.19 prints "19.00%").</summary>
    public partial class StiPercentageFormatService : StiFormatService
    {
        public StiPercentageFormatService(int positivePattern, int negativePattern, string decimalSeparator, int decimalDigits, string groupSeparator, int groupSize, string symbol, bool useLocalSetting, bool option, string nullDisplay)
        {
            PositivePattern = positivePattern;
            NegativePattern = negativePattern;
            DecimalSeparator = decimalSeparator;
            DecimalDigits = decimalDigits;
            GroupSeparator = groupSeparator;
            GroupSize = groupSize;
            Symbol = symbol;
            UseLocalSetting = useLocalSetting;
            Option = option;
            NullDisplay = nullDisplay;
        }

        public int PositivePattern { get; set; }
        public int NegativePattern { get; set; }
        public string DecimalSeparator { get; set; }
        public int DecimalDigits { get; set; }
        public string GroupSeparator { get; set; }
        public int GroupSize { get; set; }
        public string Symbol { get; set; }
        public bool UseLocalSetting { get; set; }
        public bool Option { get; set; }
        public string NullDisplay { get; set; }

        public override string Format(object value)
        {
            if (value == null || value == DBNull.Value) return NullDisplay;
            var number = ToDecimal(value);
            if (number == null) return base.Format(value);
            var text = FormatNumber(Math.Abs(number.Value) * 100m, 1, DecimalSeparator, DecimalDigits, GroupSeparator, GroupSize);
            text = text + Symbol;
            return number.Value < 0 ? "-" + text : text;
        }
    }

    /// <summary>A date with a .NET date format string ("dd/MM/yyyy", "d", "f").</summary>
    public partial class StiDateFormatService : StiFormatService
    {
        public StiDateFormatService(string stringFormat, string nullDisplay)
        {
            StringFormat = stringFormat;
            NullDisplay = nullDisplay;
        }

        public string StringFormat { get; set; }
        public string NullDisplay { get; set; }

        public override string Format(object value)
        {
            if (value == null || value == DBNull.Value) return NullDisplay;
            value = AsDate(value);
            if (value is DateTime) return ((DateTime)value).ToString(StringFormat, Invariant);
            return base.Format(value);
        }
    }

    /// <summary>A time with a .NET format string ("t", "HH:mm"); a TimeSpan is taken as a time of day.</summary>
    public partial class StiTimeFormatService : StiFormatService
    {
        public StiTimeFormatService(string stringFormat)
        {
            StringFormat = stringFormat;
        }

        public string StringFormat { get; set; }

        public override string Format(object value)
        {
            if (value is TimeSpan) value = DateTime.MinValue + (TimeSpan)value;
            value = AsDate(value);
            if (value is DateTime) return ((DateTime)value).ToString(StringFormat, Invariant);
            return base.Format(value);
        }
    }

    /// <summary>A .NET custom format; "{name}" takes the format from the report's field or property of that name.</summary>
    public partial class StiCustomFormatService : StiFormatService
    {
        public StiCustomFormatService(string stringFormat)
        {
            StringFormat = stringFormat;
        }

        public string StringFormat { get; set; }

        public override string Format(object value)
        {
            var format = StringFormat ?? "";
            if (format.StartsWith("{") && format.EndsWith("}"))
                format = Convert.ToString(ReportMember(format.Substring(1, format.Length - 2)), Invariant);
            if (value == null || value == DBNull.Value) return "";
            var formattable = value as IFormattable;
            if (formattable == null) return base.Format(value);
            return formattable.ToString(format, Invariant);
        }

        private object ReportMember(string name)
        {
            var report = Component != null ? Component.Report : null;
            if (report == null) return null;
            const BindingFlags flags = BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic;
            var field = report.GetType().GetField(name, flags);
            if (field != null) return field.GetValue(report);
            var property = report.GetType().GetProperty(name, flags);
            return property != null ? property.GetValue(report, null) : null;
        }
    }
}
