/*
 * Gives a Stimulsoft report class typed access to two data tables, vnz and TOTP, through one
 * nested StiDataTableSource subclass per table. Each nested class passes its table name to the
 * base constructor and exposes one read-only property per column. Every getter reads its column by
 * name through the base indexer, converts the value with StiReport.ChangeType to the target type
 * with the flag true, then casts the result. The properties store nothing themselves, so each read
 * goes back to the base source.
 */
namespace Reports
{
    using System;
    using System.Collections.Generic;
    using System.Drawing.Drawing2D;
    using System.Drawing.Printing;
    using System.Resources;
    using System.Windows.Forms;
    using Stimulsoft.Controls;
    using Stimulsoft.Base;
    using Stimulsoft.Report;
    using Stimulsoft.Report.Dialogs;
    using Stimulsoft.Report.Components;
    
    /// <summary>
    /// Summary description for Lista_stoc.
    /// </summary>
    public partial class Lista_stoc : Stimulsoft.Report.StiReport
    {
        /// <summary>
        /// Source for the vnz table, with fourteen column properties of string, decimal, long, int
        /// and DateTime types.
        /// </summary>
        public class vnzDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            /// <summary>
            /// Passes vnz for both base constructor arguments and sets up nothing else, so every
            /// column value comes from what the base class supplies.
            /// </summary>
            public vnzDataSource() : 
                    base("vnz", "vnz")
            {
            }
            
            public virtual decimal CANTITATE
            {
                get
                {
                    // The outer cast is an unboxing cast, so it succeeds only if ChangeType
                    // returns a boxed decimal; any other boxed type throws InvalidCastException
                    // when the property is read.
                    return ((decimal)(StiReport.ChangeType(this["CANTITATE"], typeof(decimal), true)));
                }
            }

            public virtual string DENUMIRE
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["DENUMIRE"], typeof(string), true)));
                }
            }

            public virtual string ID_PROD
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["ID_PROD"], typeof(string), true)));
                }
            }

            public virtual string CONT_PROD
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["CONT_PROD"], typeof(string), true)));
                }
            }

            public virtual string DEN_GEST
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["DEN_GEST"], typeof(string), true)));
                }
            }

            public virtual string UM
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["UM"], typeof(string), true)));
                }
            }

            public virtual long NR_DOC
            {
                get
                {
                    // NR_DOC targets long while NR_BON further down targets int; each cast must
                    // match the type passed to ChangeType, because unboxing needs an exact match.
                    return ((long)(StiReport.ChangeType(this["NR_DOC"], typeof(long), true)));
                }
            }

            public virtual DateTime DATA
            {
                get
                {
                    // The return type is a non-nullable DateTime, so a null from ChangeType would
                    // make the cast throw instead of returning a value.
                    return ((DateTime)(StiReport.ChangeType(this["DATA"], typeof(DateTime), true)));
                }
            }

            public virtual decimal PRET_EAT
            {
                get
                {
                    return ((decimal)(StiReport.ChangeType(this["PRET_EAT"], typeof(decimal), true)));
                }
            }

            public virtual int NR_BON
            {
                get
                {
                    return ((int)(StiReport.ChangeType(this["NR_BON"], typeof(int), true)));
                }
            }

            public virtual string TIP_DOC
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["TIP_DOC"], typeof(string), true)));
                }
            }

            public virtual string CIFBON
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["CIFBON"], typeof(string), true)));
                }
            }

            public virtual string MDPLAT
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["MDPLAT"], typeof(string), true)));
                }
            }

            public virtual decimal CSTORN
            {
                get
                {
                    return ((decimal)(StiReport.ChangeType(this["CSTORN"], typeof(decimal), true)));
                }
            }
        }
        
        /// <summary>
        /// Source for the TOTP table, with a string TIP column and a decimal SUMA column, built the
        /// same way as the vnz source.
        /// </summary>
        public class TOTPDataSource : Stimulsoft.Report.Dictionary.StiDataTableSource
        {
            public TOTPDataSource() : 
                    base("TOTP", "TOTP")
            {
            }
            
            public virtual string TIP
            {
                get
                {
                    return ((string)(StiReport.ChangeType(this["TIP"], typeof(string), true)));
                }
            }

            public virtual decimal SUMA
            {
                get
                {
                    // Converting to decimal first gives the following unboxing cast an exact
                    // decimal to work with.
                    return ((decimal)(StiReport.ChangeType(this["SUMA"], typeof(decimal), true)));
                }
            }
        }
    }
}
