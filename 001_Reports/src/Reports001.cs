/*
 * Defines a typed wrapper over one report data source, nested in a partial Stimulsoft report
 * class, so report code can read each column as a typed value instead of a raw object. Every
 * property follows one pattern: it fetches the raw value by column name through the base indexer,
 * passes it to StiReport.ChangeType with the target type and the flag true, then casts the result.
 * The class keeps no fields of its own, so each read goes through the base source at the moment of
 * the call.
 */
using System;
using System.Windows.Forms;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using Stimulsoft.Controls;
using Stimulsoft.Base.Drawing;
using Stimulsoft.Report.Dialogs;
using Stimulsoft.Report.Components;

namespace Reports
{
    public partial class Report : Stimulsoft.Report.StiReport
    {
        #region StiReport Designer generated code - do not modify
		#endregion StiReport Designer generated code - do not modify

		#region Fields
		#endregion

		#region Properties
		#endregion

		#region Methods
        /// <summary>
        /// Nested inside the report class, so it is reached as Report.wtblDataSource. Each
        /// property's key string is separate from the property name, so renaming a property does
        /// not change the column it reads.
        /// </summary>
        public class wtblDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Takes no arguments and passes the string wtbl twice to the base constructor. Nothing
            /// else is set up here, because every property reads through the base indexer only when
            /// it is called.
            /// </summary>
            public wtblDataSource() : 
                    base("wtbl", "wtbl")
            {
            }
            
        /// <summary>
        /// Declared virtual, like every property in this class, so a derived source can replace how
        /// a column is read while callers keep the same name and type.
        /// </summary>
        public virtual System.String DENUMIRE
            {
                get
                {
                    // Converts the raw column value to String with the flag set to true, then
                    // casts it. For a String target the cast is a reference conversion, so a null
                    // result passes through instead of throwing.
                    return ((System.String)(StiReport.ChangeType(this["DENUMIRE"], typeof(System.String), true)));
                }
            }
            
        public virtual System.Int32 NR_REZERVA
            {
                get
                {
                    // The cast to Int32 unboxes the object that ChangeType returns, so it succeeds
                    // only when that object is a boxed Int32. Any other boxed type throws
                    // InvalidCastException, and a null throws NullReferenceException. The same
                    // holds for every Int32 property below.
                    return ((System.Int32)(StiReport.ChangeType(this["NR_REZERVA"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 MIC_DEJUN
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["MIC_DEJUN"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 PRANZ
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["PRANZ"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 CINA
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["CINA"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 PRANZ_PAINEP
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["PRANZ_PAINEP"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.DateTime DATA
            {
                get
                {
                    // The same unboxing rule as for the Int32 properties applies here for
                    // DateTime: the value must come back from ChangeType as a boxed DateTime, or
                    // the cast throws.
                    return ((System.DateTime)(StiReport.ChangeType(this["DATA"], typeof(System.DateTime), true)));
                }
            }
            
        public virtual System.Int32 ID_CONSUM
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["ID_CONSUM"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 CINA_SUPA
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["CINA_SUPA"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 PRANZ_POZ1
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["PRANZ_POZ1"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 PAINEP_MD
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["PAINEP_MD"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 APART_PRANZ
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["APART_PRANZ"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 APART_MICDEJ
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["APART_MICDEJ"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 APART_CINA
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["APART_CINA"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 PAINEP_CIN
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["PAINEP_CIN"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 SUP_MICDEJUN
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["SUP_MICDEJUN"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 MD_DIAZ
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["MD_DIAZ"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 MD_ALN
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["MD_ALN"], typeof(System.Int32), true)));
                }
            }
            
        /// <summary>
        /// One of four String properties in this class, with DENUMIRE, PZ_ALTT and CI_ALTT. Like
        /// them, its cast does not fail on a null result, unlike the Int32 properties around it.
        /// </summary>
        public virtual System.String MD_ALTT
            {
                get
                {
                    return ((System.String)(StiReport.ChangeType(this["MD_ALTT"], typeof(System.String), true)));
                }
            }
            
        public virtual System.Int32 PZ_DIAZ
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["PZ_DIAZ"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.String PZ_ALTT
            {
                get
                {
                    return ((System.String)(StiReport.ChangeType(this["PZ_ALTT"], typeof(System.String), true)));
                }
            }
            
        public virtual System.Int32 PZ_ALN
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["PZ_ALN"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.Int32 CI_DIAZ
            {
                get
                {
                    return ((System.Int32)(StiReport.ChangeType(this["CI_DIAZ"], typeof(System.Int32), true)));
                }
            }
            
        public virtual System.String CI_ALTT
            {
                get
                {
                    return ((System.String)(StiReport.ChangeType(this["CI_ALTT"], typeof(System.String), true)));
                }
            }
            
        public virtual System.Int32 CI_ALN
            {
                get
                {
                    // This is the last column wrapper. A new column would take another property in
                    // the same pattern, with its key string spelled exactly as the column name the
                    // base source holds, or the indexer will not find it.
                    return ((System.Int32)(StiReport.ChangeType(this["CI_ALN"], typeof(System.Int32), true)));
                }
            }
        }
		#endregion Methods
    }
}
