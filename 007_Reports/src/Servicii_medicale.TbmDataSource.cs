/*
 * Exposes the columns of the "tbm" table to the report as typed, read-only properties. Each getter
 * reads the named column through the data source's indexer. It passes the value through
 * Stimulsoft's ChangeType and then a Visual Basic conversion, so report expressions get a long,
 * string or decimal instead of a raw object. The data source keeps the current position itself, so
 * a property's value depends on which row the report engine is on when it is read.
 */
namespace Reports
{
    public partial class Servicii_medicale : Stimulsoft.Report.StiReport
    {
        /// <summary>
        /// Nested inside the partial report class, so report code can refer to it by its short
        /// name.
        /// </summary>
        public class tbmDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Both arguments to the base constructor are "tbm", so the table name looked up in the
            /// data and the name used inside the report are the same.
            /// </summary>
            public tbmDataSource() : 
                    base("tbm", "tbm")
            {
            }

            /// <summary>
            /// Every property is virtual, so a subclass can change how one column is read without
            /// touching the others.
            /// </summary>
            public virtual long IDMEDIC
            {
                get
                {
                    // Two-stage conversion: ChangeType targets long first, and then
                    // Conversions.ToLong turns the object into a long. If the first stage yields
                    // null, ToLong returns 0 rather than throwing.
                    long columnValue = ((long)(Microsoft.VisualBasic.CompilerServices.Conversions.ToLong(Stimulsoft.Report.StiReport.ChangeType(this["IDMEDIC"], typeof(long), true))));
                    return columnValue;
                }
            }

            /// <summary>
            /// The string literal in the getter must match the column name exactly, because the
            /// indexer looks the column up by that text.
            /// </summary>
            public virtual string NUMEM
            {
                get
                {
                    // Unlike the numeric getters, Conversions.ToString passes a null through, so
                    // NUMEM can return null where the others would return 0.
                    string columnValue = ((string)(Microsoft.VisualBasic.CompilerServices.Conversions.ToString(Stimulsoft.Report.StiReport.ChangeType(this["NUMEM"], typeof(string), true))));
                    return columnValue;
                }
            }

            /// <summary>
            /// VAL1 through VAL12 and TOTAL all share the same decimal conversion. A change to one
            /// of them should usually be copied to the rest.
            /// </summary>
            public virtual decimal VAL1
            {
                get
                {
                    // Conversions.ToDecimal gives 0 for a null result, so a missing value reads as
                    // 0 in any sum or total built on this property.
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL1"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL2
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL2"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL3
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL3"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL4
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL4"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL5
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL5"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL6
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL6"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL7
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL7"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL8
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL8"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL9
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL9"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL10
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL10"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL11
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL11"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            public virtual decimal VAL12
            {
                get
                {
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["VAL12"], typeof(decimal), true))));
                    return columnValue;
                }
            }

            /// <summary>
            /// TOTAL is read straight from its own column, like the VAL properties, and is not
            /// computed from them in this class.
            /// </summary>
            public virtual decimal TOTAL
            {
                get
                {
                    // Converted in the same way as the VAL columns, so a null result also becomes
                    // 0 here.
                    decimal columnValue = ((decimal)(Microsoft.VisualBasic.CompilerServices.Conversions.ToDecimal(Stimulsoft.Report.StiReport.ChangeType(this["TOTAL"], typeof(decimal), true))));
                    return columnValue;
                }
            }
        }
    }
}
