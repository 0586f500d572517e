/*
 * Exposes the columns of a report data source named "wtbl" as typed, read-only properties, so that
 * report expressions can read each column as a fixed .NET type. Each getter looks up its column by
 * name through the base StiDataSource indexer. It then passes the raw value to
 * StiReport.ChangeType with the target type and a true flag, and casts the result. Nothing is
 * cached, so every read goes back to the data source and reflects the base source's state at the
 * time of the read.
 */
namespace Reports
{
    /// <summary>
    /// Report V14
    ///  </summary>
    public partial class Report : Stimulsoft.Report.StiReport
    {
        /// <summary>
        /// Data Source WTBL
        /// </summary>
        public class wtblDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Passes "wtbl" as both base constructor arguments. The getters below depend on this
            /// source holding columns named exactly as their string keys.
            /// </summary>
            public wtblDataSource() : 
                    base("wtbl", "wtbl")
            {
            }
            #region StiReport.Engine.cs
            #region DataSources
            /// <summary>
            /// Data Source PRET_I (decimal)
            /// </summary>        
            public virtual decimal PRET_I
            {
                // Declared virtual, like every property here, so a derived source can replace how
                // this column is read.
                get
                {
                    // The cast to StiDataSource selects the base class name indexer. ChangeType
                    // returns object, so the decimal cast is an unboxing that throws if the
                    // converted value is null or not a boxed decimal.
                    return ((decimal)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["PRET_I"], typeof(decimal), true)));
                }
            }
            /// <summary>
            /// Data Source CANTITATE (decimal)
            /// </summary>        
            public virtual decimal CANTITATE
            {
                get
                {
                    // The column key is a plain string, so a renamed column is not caught at
                    // compile time; only this literal ties the property to the data.
                    return ((decimal)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["CANTITATE"], typeof(decimal), true)));
                }
            }
            /// <summary>
            /// Data Source DEN_CF (string)
            /// </summary>        
            public virtual string DEN_CF
            {
                get
                {
                    // For string columns the cast is a reference conversion, so a null from
                    // ChangeType reaches the caller as null instead of throwing.
                    return ((string)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["DEN_CF"], typeof(string), true)));
                }
            }
            /// <summary>
            /// Data Source UM (string)
            /// </summary>        
            public virtual string UM
            {
                get
                {
                    // Null passes through unchanged here as well, so expressions that format this
                    // value must allow for a null string.
                    return ((string)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["UM"], typeof(string), true)));
                }
            }
            /// <summary>
            /// Data Source CONT_PROD (string)
            /// </summary>        
            public virtual string CONT_PROD
            {
                get
                {
                    // Each access repeats the lookup and conversion, so reading the same property
                    // twice in one expression does the work twice.
                    return ((string)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["CONT_PROD"], typeof(string), true)));
                }
            }
            /// <summary>
            /// Data Source NR_FACT (int)
            /// </summary>        
            public virtual int NR_FACT
            {
                get
                {
                    // Unboxes to int, so the conversion must yield exactly a boxed int, and a null
                    // result throws.
                    return ((int)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["NR_FACT"], typeof(int), true)));
                }
            }
            /// <summary>
            /// Data Source ID_GEST (string)
            /// </summary>        
            public virtual string ID_GEST
            {
                get
                {
                    // The text is returned as converted; nothing here trims or normalises it.
                    return ((string)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["ID_GEST"], typeof(string), true)));
                }
            }
            /// <summary>
            /// Data Source DATA_FACT (DateTime)
            /// </summary>        
            public virtual System.DateTime DATA_FACT
            {
                get
                {
                    // DateTime is a value type, so unlike the string properties a null result
                    // cannot be represented and the unboxing cast throws.
                    return ((System.DateTime)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["DATA_FACT"], typeof(System.DateTime), true)));
                }
            }
            /// <summary>
            /// Data Source ID_CF (string)
            /// </summary>        
            public virtual string ID_CF
            {
                get
                {
                    // Same string conversion as the other string columns, with null passed
                    // through.
                    return ((string)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["ID_CF"], typeof(string), true)));
                }
            }
            /// <summary>
            /// Data Source PRET_EAT (decimal)
            /// </summary>        
            public virtual decimal PRET_EAT
            {
                get
                {
                    // Follows the PRET_I pattern, with the same unboxing rule on null.
                    return ((decimal)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["PRET_EAT"], typeof(decimal), true)));
                }
            }
            /// <summary>
            /// Data Source PRET_EA (decimal)
            /// </summary>        
            public virtual decimal PRET_EA
            {
                get
                {
                    // Another decimal column, read independently of PRET_EAT even though both use
                    // the same conversion.
                    return ((decimal)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["PRET_EA"], typeof(decimal), true)));
                }
            }
            /// <summary>
            /// Data Source ADAOS (decimal)
            /// </summary>        
            public virtual decimal ADAOS
            {
                get
                {
                    // Decimal unboxing again; the true flag is passed the same way as in every
                    // other getter.
                    return ((decimal)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["ADAOS"], typeof(decimal), true)));
                }
            }
            /// <summary>
            /// Data Source NR_DOC (long)
            /// </summary>        
            public virtual long NR_DOC
            {
                get
                {
                    // Unboxing demands an exact type: a boxed int would not unbox to long.
                    // Converting to long first is what makes this cast line up.
                    return ((long)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["NR_DOC"], typeof(long), true)));
                }
            }
            /// <summary>
            /// Data Source DPRODUS (string)
            /// </summary>        
            public virtual string DPRODUS
            {
                get
                {
                    // String column; null and empty values come back as ChangeType produced them.
                    return ((string)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["DPRODUS"], typeof(string), true)));
                }
            }
            /// <summary>
            /// Data Source DATA (DateTime)
            /// </summary>        
            public virtual System.DateTime DATA
            {
                get
                {
                    // Second DateTime column, with the same null rule as DATA_FACT.
                    return ((System.DateTime)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["DATA"], typeof(System.DateTime), true)));
                }
            }
            /// <summary>
            /// Data Source P_TVA_I (decimal)
            /// </summary>        
            public virtual decimal P_TVA_I
            {
                get
                {
                    // Decimal column read by its exact key, with the same unboxing rule as the
                    // other decimals.
                    return ((decimal)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["P_TVA_I"], typeof(decimal), true)));
                }
            }
            /// <summary>
            /// Data Source ID_PROD (long)
            /// </summary>        
            public virtual long ID_PROD
            {
                get
                {
                    // Same long unboxing as NR_DOC, so the conversion must produce a boxed long.
                    return ((long)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["ID_PROD"], typeof(long), true)));
                }
            }
            /// <summary>
            /// Data Source GS_DEN (string)
            /// </summary>        
            public virtual string GS_DEN
            {
                get
                {
                    // String column handled like DEN_CF and UM.
                    return ((string)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["GS_DEN"], typeof(string), true)));
                }
            }
            /// <summary>
            /// Data Source POZ (int)
            /// </summary>        
            public virtual int POZ
            {
                get
                {
                    // Mapped to int like NR_FACT, so the same unboxing rule applies.
                    return ((int)(StiReport.ChangeType(((Stimulsoft.Report.Dictionary.StiDataSource)(this))["POZ"], typeof(int), true)));
                }
            }
            #endregion DataSources
            #endregion StiReport.Engine.cs
        }
    }
}
