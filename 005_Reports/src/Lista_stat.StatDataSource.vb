Option Strict Off
Option Explicit On

Imports System

Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Lista_stat
    Inherits Stimulsoft.Report.StiReport

#Region "StiReport Designer generated code - do not modify"
#End Region

#Region "Dictionary"
    Partial Public Class statDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Exposes each column of the report table registered as "stat" as a typed, read-only
        ''' property, so report expressions can read the current row's values without casting. Each
        ''' getter takes the column's raw value from the data source indexer by its exact name and
        ''' converts it with StiReport.ChangeType to String, Decimal or Integer. The outer CType
        ''' then returns it as the declared type. Nothing is cached, so every read reflects whatever
        ''' row the report engine has currently positioned the source on. The constructor ties the
        ''' class to the table, and every string key below must match a column name in that table.
        ''' </summary>
        Public Sub New()
            ' Both arguments are "stat": the first is the name looked up in the registered data,
            ' the second is the name the report dictionary and expressions use. Changing either
            ' one breaks either the match with the data set or the expressions that refer to stat.
            MyBase.New("stat", "stat")
        End Sub
        
        ''' <summary>
        ''' The indexer Me("NUME") returns the value of column NUME at the current row position. The
        ''' key is a plain string literal, so the compiler cannot catch a misspelled or renamed
        ''' column; a mismatch only shows up when the report runs.
        ''' </summary>
        Public Overridable ReadOnly Property NUME() As String
            Get
                ' The True argument asks ChangeType to convert null values as well, instead of
                ' passing them through untouched. ChangeType returns Object, and CType narrows
                ' that to the property's declared type.
                Return CType(StiReport.ChangeType(Me("NUME"), GetType(String), true),String)
            End Get
        End Property

        ''' <summary>
        ''' For String properties, a Nothing result stays Nothing after CType. VB concatenation with
        ''' &amp; treats it as empty, but calling a string method such as Length on it throws
        ''' NullReferenceException.
        ''' </summary>
        Public Overridable ReadOnly Property MARCA() As String
            Get
                Return CType(StiReport.ChangeType(Me("MARCA"), GetType(String), true),String)
            End Get
        End Property

        Public Overridable ReadOnly Property FUNCTIE() As String
            Get
                Return CType(StiReport.ChangeType(Me("FUNCTIE"), GetType(String), true),String)
            End Get
        End Property

        ''' <summary>
        ''' For Decimal properties, a Nothing result from ChangeType becomes 0D under CType. A
        ''' missing SAL_INC therefore reads as zero rather than failing, and totals over this
        ''' property cannot tell a missing value from a real zero.
        ''' </summary>
        Public Overridable ReadOnly Property SAL_INC() As Decimal
            Get
                ' Decimal holds exact base-10 amounts, so summing many rows such as 0.10 + 0.20
                ' gives exactly 0.30, with none of the binary drift Double would add.
                Return CType(StiReport.ChangeType(Me("SAL_INC"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ZILE_LUCRATE and ORE_LUCRATE are declared Decimal, while counters such as ORE_NEMOTIV
        ''' further down are Integer. The declared type here, not how the column is stored, decides
        ''' what report expressions receive, so only the Decimal properties can carry fractional
        ''' values.
        ''' </summary>
        Public Overridable ReadOnly Property ZILE_LUCRATE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ZILE_LUCRATE"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ORE_LUCRATE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ORE_LUCRATE"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Each access repeats the indexer lookup and the conversion. Reading Z_CM_U twice in one
        ''' expression does the work twice, and both reads agree only while the row position stays
        ''' the same.
        ''' </summary>
        Public Overridable ReadOnly Property Z_CM_U() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Z_CM_U"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Z_CM_A() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Z_CM_A"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property Z_CO() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("Z_CO"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SUM_REALIZ() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SUM_REALIZ"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' S_SPOR_1 to S_SPOR_4 and P_SPOR_1 to P_SPOR_4 further down follow a numbered pattern,
        ''' but nothing enumerates them. Adding a fifth one means writing a new property with the
        ''' exact column key.
        ''' </summary>
        Public Overridable ReadOnly Property S_SPOR_1() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_SPOR_1"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_SPOR_2() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_SPOR_2"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_SPOR_3() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_SPOR_3"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_SPOR_4() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_SPOR_4"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ORESUP_75 and S_ORESUP_75 are separate columns, each read on its own. Nothing here
        ''' computes one from the other, so any relation between the pair must already hold in the
        ''' data.
        ''' </summary>
        Public Overridable ReadOnly Property ORESUP_75() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ORESUP_75"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_ORESUP_75() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_ORESUP_75"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ORESUP_100() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ORESUP_100"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_ORESUP_100() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_ORESUP_100"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ORESUP_ALT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ORESUP_ALT"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_ORESUP_ALT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_ORESUP_ALT"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Getters are Overridable, so a subclass can replace one, for example to supply a computed
        ''' value. Report expressions that refer to the property by name keep working unchanged.
        ''' </summary>
        Public Overridable ReadOnly Property P_VECHIME() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("P_VECHIME"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_VECHIME() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SUMA_VECHIME"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_ADAOS_BR() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_ADAOS_BR"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_CM_U() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_CM_U"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property S_CM_A() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_CM_A"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property BRUT_CO() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("BRUT_CO"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PRIMA() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PRIMA"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA_ACORD() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SUMA_ACORD"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' No range check is applied at this level. Negative or very large amounts pass through as
        ''' long as they fit Decimal, which holds about ±7.9×10^28.
        ''' </summary>
        Public Overridable ReadOnly Property BRUT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("BRUT"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SOMAJ() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SOMAJ"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property PENSIE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("PENSIE"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property SANATATE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SANATATE"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' The properties are ReadOnly with no setters. Values flow only from the data into the
        ''' report, and a report expression cannot write back to a column through this class.
        ''' </summary>
        Public Overridable ReadOnly Property VENIT_NET() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VENIT_NET"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DEDUCERI() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("DEDUCERI"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property AJUTOR_DECES() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("AJUTOR_DECES"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property VENIT_IMPOZABIL() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("VENIT_IMPOZABIL"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property IMPOZIT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("IMPOZIT"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property AVANS() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("AVANS"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DEBIT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("DEBIT"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property ALTE_RETINERI() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ALTE_RETINERI"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property REST_PLATA() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("REST_PLATA"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property CARD() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CARD"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' IDSUBUNIT is read as String, so grouping, sorting and filtering on it compare text. For
        ''' example, "10" sorts before "9", which a numeric type would reverse.
        ''' </summary>
        Public Overridable ReadOnly Property IDSUBUNIT() As String
            Get
                Return CType(StiReport.ChangeType(Me("IDSUBUNIT"), GetType(String), true),String)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_SUBUNIT() As String
            Get
                Return CType(StiReport.ChangeType(Me("DEN_SUBUNIT"), GetType(String), true),String)
            End Get
        End Property

        ''' <summary>
        ''' CNP is read as String, so any leading zeros in the stored text are kept. Converting it
        ''' to a numeric type would turn "0123" into 123.
        ''' </summary>
        Public Overridable ReadOnly Property CNP() As String
            Get
                Return CType(StiReport.ChangeType(Me("CNP"), GetType(String), true),String)
            End Get
        End Property

        ''' <summary>
        ''' For Integer properties, a Nothing result from ChangeType becomes 0 under CType, just as
        ''' it does for Decimal. A missing count therefore reads as zero.
        ''' </summary>
        Public Overridable ReadOnly Property ORE_NEMOTIV() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ORE_NEMOTIV"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property ORE_INVOIRI() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ORE_INVOIRI"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property ALES() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ALES"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property ALES1() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ALES1"), GetType(Integer), true),Integer)
            End Get
        End Property

        ''' <summary>
        ''' LUNA is Integer while LUNA0 is String, and each reads its own column. Sorting on LUNA
        ''' puts 2 before 10, while sorting on LUNA0 puts "10" before "2".
        ''' </summary>
        Public Overridable ReadOnly Property LUNA() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("LUNA"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property ORE_CFP() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ORE_CFP"), GetType(Integer), true),Integer)
            End Get
        End Property

        ''' <summary>
        ''' ALTE_SUME_IMPOZ is Decimal even though it sits among Integer properties. The type is set
        ''' property by property, so check each declaration before reusing a value in arithmetic.
        ''' </summary>
        Public Overridable ReadOnly Property ALTE_SUME_IMPOZ() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("ALTE_SUME_IMPOZ"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property LUNA0() As String
            Get
                Return CType(StiReport.ChangeType(Me("LUNA0"), GetType(String), true),String)
            End Get
        End Property

        Public Overridable ReadOnly Property ORE_SUSPEND() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ORE_SUSPEND"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property P_SPOR_1() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("P_SPOR_1"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property P_SPOR_2() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("P_SPOR_2"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property P_SPOR_3() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("P_SPOR_3"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property P_SPOR_4() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("P_SPOR_4"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Like every getter, CCANG looks up its column only by name. Its place in the class has no
        ''' link to the column's position in the table.
        ''' </summary>
        Public Overridable ReadOnly Property CCANG() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CCANG"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Z_CASAT is Integer and S_CASAT is Decimal. Mixing them in VB arithmetic widens the
        ''' Integer to Decimal, so Z_CASAT * S_CASAT with 3 and 12.5 gives 37.5D.
        ''' </summary>
        Public Overridable ReadOnly Property Z_CASAT() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("Z_CASAT"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property S_CASAT() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_CASAT"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' Z_DECES and S_DECES repeat the Integer count plus Decimal amount pairing of Z_CASAT and
        ''' S_CASAT. Each side still reads and converts its own column on its own.
        ''' </summary>
        Public Overridable ReadOnly Property Z_DECES() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("Z_DECES"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property S_DECES() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_DECES"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' If NORMA_ZI reads 0, either stored as zero or null, then dividing a Decimal such as
        ''' ORE_LUCRATE by it throws DivideByZeroException. Expressions that use it as a divisor
        ''' need to guard against that.
        ''' </summary>
        Public Overridable ReadOnly Property NORMA_ZI() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("NORMA_ZI"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property INDHRANA() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("INDHRANA"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ZILE_SOMTEH is Integer and SUM_SOMTEH is Decimal. An expression dividing the sum by the
        ''' count works in Decimal, for example 150.00 / 4 gives 37.5.
        ''' </summary>
        Public Overridable ReadOnly Property ZILE_SOMTEH() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ZILE_SOMTEH"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property SUM_SOMTEH() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SUM_SOMTEH"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ZLP75 follows the same pairing: the Integer ZLP75 next to the Decimal S_ZLP75, with each
        ''' value taken from its own column key.
        ''' </summary>
        Public Overridable ReadOnly Property ZLP75() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ZLP75"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property S_ZLP75() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("S_ZLP75"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' ZILE_SOMTEH_S and SUM_SOMTEH_S mirror ZILE_SOMTEH and SUM_SOMTEH but use their own keys.
        ''' If a key were copied by mistake, both properties would silently return the same column.
        ''' </summary>
        Public Overridable ReadOnly Property ZILE_SOMTEH_S() As Integer
            Get
                Return CType(StiReport.ChangeType(Me("ZILE_SOMTEH_S"), GetType(Integer), true),Integer)
            End Get
        End Property

        Public Overridable ReadOnly Property SUM_SOMTEH_S() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SUM_SOMTEH_S"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' SNEIMP is Decimal, so a null in its column reads as 0D. Sums that include it are not
        ''' affected by missing rows.
        ''' </summary>
        Public Overridable ReadOnly Property SNEIMP() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("SNEIMP"), GetType(Decimal), true),Decimal)
            End Get
        End Property

        ''' <summary>
        ''' INF1 and INF2 are String, so a null in either column comes back as Nothing. Text built
        ''' from them with &amp; still renders as empty.
        ''' </summary>
        Public Overridable ReadOnly Property INF1() As String
            Get
                Return CType(StiReport.ChangeType(Me("INF1"), GetType(String), true),String)
            End Get
        End Property

        ''' <summary>
        ''' INF2 is the last column exposed here. New columns follow the same pattern: an
        ''' Overridable ReadOnly property whose key matches the column and whose declared type
        ''' matches the ChangeType target and the CType.
        ''' </summary>
        Public Overridable ReadOnly Property INF2() As String
            Get
                Return CType(StiReport.ChangeType(Me("INF2"), GetType(String), true),String)
            End Get
        End Property

    End Class

#End Region
End Class
