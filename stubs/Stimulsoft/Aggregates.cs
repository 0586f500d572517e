// Stand-in for Stimulsoft Reports (not served by any registry here): written from what the report classes call; it stores layout and renders to plain text, nothing is drawn.
using System;
using System.Globalization;

namespace Stimulsoft.Report.Dictionary
{
    /// <summary>A running total fed by the Rendering handlers: Init resets, CalcItem adds, GetValue reads.</summary>
    public partial class StiSumDecimalFunctionService
    {
        private decimal sum;

        public void Init()
        {
            sum = 0m;
        }

        /// <summary>Adds the value; null and DBNull add nothing.</summary>
        public void CalcItem(object value)
        {
            if (value == null || value == DBNull.Value) return;
            sum += Convert.ToDecimal(value, CultureInfo.InvariantCulture);
        }

        public object GetValue()
        {
            return sum;
        }
    }
}
