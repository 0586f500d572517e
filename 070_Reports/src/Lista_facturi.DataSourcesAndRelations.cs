/*
 * Gives the report typed, read-only access to the columns of three data tables registered as "tb",
 * "tbp" and "trtva", and to parent rows reached through the relations named "RelNRF" and "Rtva".
 * Each property looks up a column by its literal name, converts the raw value with
 * StiReport.ChangeType to the declared C# type, and then casts the result. Rows of tbp reach their
 * parent through RelNRF, and rows of trtva reach theirs through Rtva. Each of those accessors
 * builds a new wrapper from GetParentData on every read, so no parent row is cached between calls.
 * No property has a setter, so nothing here writes back to the data.
 */
namespace Reports
{
    using System.Drawing.Printing;
    using Stimulsoft.Controls;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Dialogs;
    using Stimulsoft.Report.Components;

    public partial class Lista_facturi : Stimulsoft.Report.StiReport
    {
        /// <summary>
        /// Wraps one parent row that tbpDataSource.RelNRF hands over and exposes it through typed
        /// column names. Its twenty properties repeat those of tbDataSource name for name and type
        /// for type: seventeen strings and three decimals.
        /// </summary>
        public class ParentRelNRFRelation : Stimulsoft.Report.Dictionary.StiDataRow
        {
            /// <summary>
            /// Passes the row straight to the StiDataRow base, which holds it. The class keeps no
            /// state of its own, so the wrapper shows exactly the row it was built from.
            /// </summary>
            public ParentRelNRFRelation(Stimulsoft.Report.Dictionary.StiDataRow dataRow) :
                base(dataRow)
            {
            }

            /// <summary>
            /// Indexes the wrapped row by the literal column name. The lookup is by name, not by
            /// position, so the string has to match the column name of the related table exactly.
            /// </summary>
            public virtual string IDX
            {
                get
                {
                    // ChangeType is asked for a string, and the cast then only turns the returned
                    // object into string, so a cell of any stored type reaches the report as text.
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["IDX"], typeof(string), true)));
                }
            }

            public virtual string NUMARFULL
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NUMARFULL"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Read as string rather than as a date type, so any date formatting of this value is
            /// left to the expression that uses it.
            /// </summary>
            public virtual string DATA
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DATA"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Also read as string, like DATA, so the report gets both values as text and compares
            /// or sorts them as text unless an expression converts them.
            /// </summary>
            public virtual string DATAS
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DATAS"], typeof(string), true)));
                }
            }

            public virtual string TIP
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TIP"], typeof(string), true)));
                }
            }

            public virtual string MONEDA
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["MONEDA"], typeof(string), true)));
                }
            }

            public virtual string DENC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DENC"], typeof(string), true)));
                }
            }

            public virtual string CIFC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["CIFC"], typeof(string), true)));
                }
            }

            public virtual string STRADAC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["STRADAC"], typeof(string), true)));
                }
            }

            public virtual string DENF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DENF"], typeof(string), true)));
                }
            }

            public virtual string CIFF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["CIFF"], typeof(string), true)));
                }
            }

            public virtual string STRADAF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["STRADAF"], typeof(string), true)));
                }
            }

            public virtual string TELF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TELF"], typeof(string), true)));
                }
            }

            public virtual string TELC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TELC"], typeof(string), true)));
                }
            }

            /// <summary>
            /// The result is unboxed to decimal, so ChangeType has to come back with a boxed
            /// decimal here. A boxed value of any other type would make the cast throw
            /// InvalidCastException.
            /// </summary>
            public virtual decimal TOTF
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTF"], typeof(decimal), true)));
                }
            }

            /// <summary>
            /// Same decimal conversion and unboxing rule as TOTF. Only this column name differs.
            /// </summary>
            public virtual decimal TOTBZ
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTBZ"], typeof(decimal), true)));
                }
            }

            /// <summary>
            /// The third and last decimal column of the row. Every other property in this class is
            /// converted to string.
            /// </summary>
            public virtual decimal TOTTVA
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTTVA"], typeof(decimal), true)));
                }
            }

            public virtual string IDDESC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["IDDESC"], typeof(string), true)));
                }
            }

            public virtual string NOTE
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NOTE"], typeof(string), true)));
                }
            }

            public virtual string DEPLATA
            {
                get
                {
                    // Last of the twenty columns. Adding a column to the parent table means adding
                    // a matching property here for expressions to reach it in typed form.
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DEPLATA"], typeof(string), true)));
                }
            }
        }

        /// <summary>
        /// Same shape and columns as ParentRelNRFRelation, but the only place that creates it is
        /// trtvaDataSource.Rtva. The two classes are separate types despite matching columns, so
        /// code typed against one cannot take the other.
        /// </summary>
        public class ParentRtvaRelation : Stimulsoft.Report.Dictionary.StiDataRow
        {
            /// <summary>
            /// Only stores the row through the base constructor. Every property below reads from
            /// that stored row by column name on each call.
            /// </summary>
            public ParentRtvaRelation(Stimulsoft.Report.Dictionary.StiDataRow dataRow) :
                base(dataRow)
            {
            }

            public virtual string IDX
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["IDX"], typeof(string), true)));
                }
            }

            public virtual string NUMARFULL
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NUMARFULL"], typeof(string), true)));
                }
            }

            public virtual string DATA
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DATA"], typeof(string), true)));
                }
            }

            public virtual string DATAS
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DATAS"], typeof(string), true)));
                }
            }

            public virtual string TIP
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TIP"], typeof(string), true)));
                }
            }

            public virtual string MONEDA
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["MONEDA"], typeof(string), true)));
                }
            }

            public virtual string DENC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DENC"], typeof(string), true)));
                }
            }

            public virtual string CIFC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["CIFC"], typeof(string), true)));
                }
            }

            public virtual string STRADAC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["STRADAC"], typeof(string), true)));
                }
            }

            public virtual string DENF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DENF"], typeof(string), true)));
                }
            }

            public virtual string CIFF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["CIFF"], typeof(string), true)));
                }
            }

            public virtual string STRADAF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["STRADAF"], typeof(string), true)));
                }
            }

            public virtual string TELF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TELF"], typeof(string), true)));
                }
            }

            public virtual string TELC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TELC"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Unboxed to decimal like the totals in ParentRelNRFRelation, so the converted value
            /// must be a boxed decimal or the cast throws.
            /// </summary>
            public virtual decimal TOTF
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTF"], typeof(decimal), true)));
                }
            }

            public virtual decimal TOTBZ
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTBZ"], typeof(decimal), true)));
                }
            }

            public virtual decimal TOTTVA
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTTVA"], typeof(decimal), true)));
                }
            }

            public virtual string IDDESC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["IDDESC"], typeof(string), true)));
                }
            }

            public virtual string NOTE
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NOTE"], typeof(string), true)));
                }
            }

            public virtual string DEPLATA
            {
                get
                {
                    // Closes the same column list as tbDataSource. A column added to one of these
                    // three classes is not seen by the other two.
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DEPLATA"], typeof(string), true)));
                }
            }
        }

        /// <summary>
        /// Typed view over the table named "tb". Unlike the relation wrappers, it is a data source,
        /// so its indexer reads from whichever row the report is currently positioned on, and the
        /// values change as the report moves through the rows.
        /// </summary>
        public class tbDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Gives the base the same string twice: once as the name in the data source and once
            /// as the name used inside the report. Both have to match what the report registers for
            /// this class to bind to the table.
            /// </summary>
            public tbDataSource() :
                base("tb", "tb")
            {
            }

            /// <summary>
            /// Reads the current row of "tb". The twenty properties here are the same names and
            /// types that both parent wrapper classes expose.
            /// </summary>
            public virtual string IDX
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["IDX"], typeof(string), true)));
                }
            }

            public virtual string NUMARFULL
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NUMARFULL"], typeof(string), true)));
                }
            }

            public virtual string DATA
            {
                get
                {
                    // Returned as text, not as a date type, just like DATA in the relation
                    // wrappers.
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DATA"], typeof(string), true)));
                }
            }

            public virtual string DATAS
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DATAS"], typeof(string), true)));
                }
            }

            public virtual string TIP
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TIP"], typeof(string), true)));
                }
            }

            public virtual string MONEDA
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["MONEDA"], typeof(string), true)));
                }
            }

            public virtual string DENC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DENC"], typeof(string), true)));
                }
            }

            public virtual string CIFC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["CIFC"], typeof(string), true)));
                }
            }

            public virtual string STRADAC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["STRADAC"], typeof(string), true)));
                }
            }

            public virtual string DENF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DENF"], typeof(string), true)));
                }
            }

            public virtual string CIFF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["CIFF"], typeof(string), true)));
                }
            }

            public virtual string STRADAF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["STRADAF"], typeof(string), true)));
                }
            }

            public virtual string TELF
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TELF"], typeof(string), true)));
                }
            }

            public virtual string TELC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TELC"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Unboxed to decimal after conversion, so ChangeType must return a boxed decimal for
            /// this column or the cast throws InvalidCastException.
            /// </summary>
            public virtual decimal TOTF
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTF"], typeof(decimal), true)));
                }
            }

            public virtual decimal TOTBZ
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTBZ"], typeof(decimal), true)));
                }
            }

            public virtual decimal TOTTVA
            {
                get
                {
                    // Third of the three decimal columns in "tb". The remaining seventeen
                    // properties are strings.
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TOTTVA"], typeof(decimal), true)));
                }
            }

            public virtual string IDDESC
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["IDDESC"], typeof(string), true)));
                }
            }

            public virtual string NOTE
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NOTE"], typeof(string), true)));
                }
            }

            public virtual string DEPLATA
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DEPLATA"], typeof(string), true)));
                }
            }
        }

        /// <summary>
        /// Typed view over the table named "tbp". It mixes string, long, decimal and int columns,
        /// and it is the one source that exposes the RelNRF parent.
        /// </summary>
        public class tbpDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Binds to "tbp" by passing it both as the name in the data source and as the
            /// report-side name.
            /// </summary>
            public tbpDataSource() :
                base("tbp", "tbp")
            {
            }

            public virtual string NUMARFULL
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NUMARFULL"], typeof(string), true)));
                }
            }

            /// <summary>
            /// The only long column in this file. The unbox to long needs a boxed Int64, which the
            /// call to ChangeType with typeof(long) is there to produce, whatever integer type the
            /// column stores.
            /// </summary>
            public virtual long POZ
            {
                get
                {
                    return ((long)(Stimulsoft.Report.StiReport.ChangeType(this["POZ"], typeof(long), true)));
                }
            }

            public virtual string DEN
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["DEN"], typeof(string), true)));
                }
            }

            public virtual string UM
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["UM"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Unboxed to decimal, so the converted value has to be a boxed decimal. The same rule
            /// holds for PRET and BZPOZ below.
            /// </summary>
            public virtual decimal CANT
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["CANT"], typeof(decimal), true)));
                }
            }

            public virtual decimal PRET
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["PRET"], typeof(decimal), true)));
                }
            }

            public virtual decimal BZPOZ
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["BZPOZ"], typeof(decimal), true)));
                }
            }

            /// <summary>
            /// Converted to int and unboxed. The decimal columns of this row keep fractional parts,
            /// but this one holds only whole numbers.
            /// </summary>
            public virtual int PTVA
            {
                get
                {
                    return ((int)(Stimulsoft.Report.StiReport.ChangeType(this["PTVA"], typeof(int), true)));
                }
            }

            /// <summary>
            /// A string column that sits next to the numeric PTVA. It is converted the same way as
            /// every other string property.
            /// </summary>
            public virtual string TIPTVA
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TIPTVA"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Resolves the parent row through the relation named "RelNRF". The name is matched as
            /// a string, so renaming the relation requires changing this literal too.
            /// </summary>
            public virtual Lista_facturi.ParentRelNRFRelation RelNRF
            {
                get
                {
                    // Creates a new ParentRelNRFRelation on every read. Two reads in one
                    // expression therefore run two lookups and return two distinct wrapper objects
                    // over whatever row GetParentData returns.
                    return new Lista_facturi.ParentRelNRFRelation(this.GetParentData("RelNRF"));
                }
            }
        }

        /// <summary>
        /// Typed view over the table named "trtva". Its six columns plus the Rtva parent are all
        /// the report can reach from it in typed form.
        /// </summary>
        public class trtvaDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Binds to "trtva" by passing it both as the name in the data source and as the
            /// report-side name.
            /// </summary>
            public trtvaDataSource() :
                base("trtva", "trtva")
            {
            }

            public virtual string TIP
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["TIP"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Converted to int and unboxed, the same pattern as PTVA in tbpDataSource.
            /// </summary>
            public virtual int PROC
            {
                get
                {
                    return ((int)(Stimulsoft.Report.StiReport.ChangeType(this["PROC"], typeof(int), true)));
                }
            }

            /// <summary>
            /// Unboxed to decimal, so the conversion must yield a boxed decimal. TVA below follows
            /// the same rule.
            /// </summary>
            public virtual decimal BZ
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["BZ"], typeof(decimal), true)));
                }
            }

            public virtual decimal TVA
            {
                get
                {
                    return ((decimal)(Stimulsoft.Report.StiReport.ChangeType(this["TVA"], typeof(decimal), true)));
                }
            }

            /// <summary>
            /// A string column that both tbpDataSource and tbDataSource also expose under the same
            /// name.
            /// </summary>
            public virtual string NUMARFULL
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["NUMARFULL"], typeof(string), true)));
                }
            }

            /// <summary>
            /// A string column that only this table has among the three data sources.
            /// </summary>
            public virtual string EXPL
            {
                get
                {
                    return ((string)(Stimulsoft.Report.StiReport.ChangeType(this["EXPL"], typeof(string), true)));
                }
            }

            /// <summary>
            /// Resolves the parent row through the relation named "Rtva" and wraps it in
            /// ParentRtvaRelation, whose columns match those of tbDataSource.
            /// </summary>
            public virtual Lista_facturi.ParentRtvaRelation Rtva
            {
                get
                {
                    // Builds a new wrapper on each read, just as RelNRF does. A caller that needs
                    // several parent columns can hold the returned object instead of reading Rtva
                    // again for each one.
                    return new Lista_facturi.ParentRtvaRelation(this.GetParentData("Rtva"));
                }
            }
        }
    }
}
