' Typed read-only accessors for the report's data dictionary: two table sources, wtbl and tbfc,
' and a wrapper for the parent row that a wtbl row reaches through the relation rel_fc_data. Every
' property reads one named column and passes the raw value through StiReport.ChangeType to the
' declared .NET type, then unboxes it with CType. A report expression gets from a wtbl row to its
' header fields by reading rel_fc_data, which builds a fresh Parentrel_fc_dataRelation around the
' parent row on each read. Nothing is cached, so each read reflects the row in effect when the
' property is evaluated.
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components
Imports System



Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Exposes the columns of one StiDataRow as typed properties and keeps no state of its own
    ''' beyond that row. Instances are created by wtblDataSource.rel_fc_data, so the row is the
    ''' parent reached through that relation. The first five properties, ID, NR_DOC, NR_FACT, DEN_CL
    ''' and ID_GEST, have the same names and types as the properties of tbfcDataSource.
    ''' </summary>
    Public Class Parentrel_fc_dataRelation
        Inherits Stimulsoft.Report.Dictionary.StiDataRow


        ''' <summary>
        ''' The row goes to the base StiDataRow unchanged and no columns are checked here; each
        ''' column is first touched when its property is read.
        ''' </summary>
        Public Sub New(ByVal dataRow As Stimulsoft.Report.Dictionary.StiDataRow)
            MyBase.New(dataRow)
        End Sub


        Public Overridable ReadOnly Property ID() As Long
            Get
                ' Every property in this file follows the same three steps: index by the exact
                ' column name, convert with ChangeType to the declared type with the flag set to
                ' True, then CType the returned Object. The string key, not the property name,
                ' picks the column, so renaming the property keeps the lookup intact, but editing
                ' the key string rebinds it to another column.
                Dim _ret As Long = CType(StiReport.ChangeType(Me("ID"), GetType(Long), True), Long)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                ' In VB, CType of Nothing to Long yields 0, so a conversion that returns Nothing
                ' shows up here as 0 and not as an exception.
                Dim _ret As Long = CType(StiReport.ChangeType(Me("NR_DOC"), GetType(Long), True), Long)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property NR_FACT() As String
            Get
                ' NR_FACT is typed String although NR_DOC is a Long, so leading zeros or letters
                ' in it pass through untouched; a Nothing result stays Nothing, and VB
                ' concatenation such as "Nr " & NR_FACT then yields just "Nr ".
                Dim _ret As String = CType(StiReport.ChangeType(Me("NR_FACT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DEN_CL() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("DEN_CL"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                ' ID_GEST is String although ID is a Long, so comparisons on it are text
                ' comparisons: "07" and "7" are different values.
                Dim _ret As String = CType(StiReport.ChangeType(Me("ID_GEST"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DATA_FACT() As Date
            Get
                ' CType of Nothing to Date gives Date.MinValue, 1 January of year 1, so a
                ' conversion that returns Nothing yields a date earlier than any real one, and a
                ' layout would print that date, not a blank.
                Dim _ret As Date = CType(StiReport.ChangeType(Me("DATA_FACT"), GetType(Date), True), Date)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ID_CF() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("ID_CF"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property GS_DEN() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("GS_DEN"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CIF() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("CIF"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ADRESA() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("ADRESA"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property LOCALITATE() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("LOCALITATE"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property JUDET() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("JUDET"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CONT() As String
            Get
                ' CONT and BANCA are the unnumbered members of a set that continues with
                ' CONT1..CONT4 and BANCA1..BANCA4; each one is an independent column read, and
                ' nothing here ties a CONT value to its BANCA beyond the names.
                Dim _ret As String = CType(StiReport.ChangeType(Me("CONT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property BANCA() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("BANCA"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property NR_REGCM() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("NR_REGCM"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property EXPLICAVIZ() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("EXPLICAVIZ"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DEN_AGENT() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("DEN_AGENT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wTBz_pzT() As Decimal
            Get
                ' Decimal keeps amounts exact at the stored scale; for example, a stored 123.45
                ' comes back as 123.45, not as the nearest binary double.
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("wTBz_pzT"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wTTVA_pzT() As Decimal
            Get
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("wTTVA_pzT"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wnrPozitii() As Integer
            Get
                ' Integer, unlike the Long identifiers, so values are bounded by the Int32 range
                ' of -2,147,483,648 to 2,147,483,647.
                Dim _ret As Integer = CType(StiReport.ChangeType(Me("wnrPozitii"), GetType(Integer), True), Integer)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wExpl_F1() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("wExpl_F1"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wExpl_F2() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("wExpl_F2"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property varInfAchit() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("varInfAchit"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wIntcmFC() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("wIntcmFC"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CUCH() As Integer
            Get
                ' Another Integer column; like the Long ones, it reads as 0 when the conversion
                ' yields Nothing.
                Dim _ret As Integer = CType(StiReport.ChangeType(Me("CUCH"), GetType(Integer), True), Integer)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wNR_CHIT() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("wNR_CHIT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wDATA_CHIT() As String
            Get
                ' Unlike DATA_FACT, DATASCAD and DATA_E, this column is exposed as String, so the
                ' stored text is returned as is, with no Date.MinValue substitution and no date
                ' parsing or formatting in this property.
                Dim _ret As String = CType(StiReport.ChangeType(Me("wDATA_CHIT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property SUMACHIT() As Decimal
            Get
                ' Decimal like the totals above; the value is returned as stored, and no rounding
                ' is applied here.
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("SUMACHIT"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wSeriaCH() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("wSeriaCH"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wTotSumaW() As String
            Get
                ' wTotSumaW is String, unlike the Decimal amounts, so it comes back as stored text
                ' and needs its own conversion before any arithmetic.
                Dim _ret As String = CType(StiReport.ChangeType(Me("wTotSumaW"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property APL_TI() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("APL_TI"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DATASCAD() As Date
            Get
                ' Shares DATA_FACT's Date handling, including Date.MinValue when the conversion
                ' yields Nothing.
                Dim _ret As Date = CType(StiReport.ChangeType(Me("DATASCAD"), GetType(Date), True), Date)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DEN_EXPED() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("DEN_EXPED"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property EX_SERIE_B() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("EX_SERIE_B"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property EX_NR_B() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("EX_NR_B"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ELIBERAT_B() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("ELIBERAT_B"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property MIJLOC_AUTO() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("MIJLOC_AUTO"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property MIJLOC_AUTO_NR() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("MIJLOC_AUTO_NR"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DATA_E() As Date
            Get
                ' DATA_E is a Date while ORA_E below is a String; they are separate columns, and
                ' joining them into one timestamp is left to the report expression.
                Dim _ret As Date = CType(StiReport.ChangeType(Me("DATA_E"), GetType(Date), True), Date)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ORA_E() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("ORA_E"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CONTRACT() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("CONTRACT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CONT1() As String
            Get
                ' The numbered pairs CONT1/BANCA1 through CONT4/BANCA4 are each read separately;
                ' adding another pair takes two more properties in this same pattern.
                Dim _ret As String = CType(StiReport.ChangeType(Me("CONT1"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property BANCA1() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("BANCA1"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CONT2() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("CONT2"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property BANCA2() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("BANCA2"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CONT3() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("CONT3"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property BANCA3() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("BANCA3"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CONT4() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("CONT4"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property BANCA4() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("BANCA4"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property PROCTVAPZ() As Short
            Get
                ' Short limits the value to -32,768..32,767; ChangeType is asked for Short
                ' explicitly, so CType only has to unbox a value that is already a Short.
                Dim _ret As Short = CType(StiReport.ChangeType(Me("PROCTVAPZ"), GetType(Short), True), Short)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CURSE() As Decimal
            Get
                ' CURSE is a Decimal, which keeps a stored value such as 4.9750 exact to its
                ' stored digits.
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("CURSE"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property TXCVVALUT() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("TXCVVALUT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property TXCURS() As String
            Get
                ' TXCURS is text beside the Decimal CURSE; this property does no formatting, so
                ' any link between the two values lies in the data.
                Dim _ret As String = CType(StiReport.ChangeType(Me("TXCURS"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property TXINTRACOM() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("TXINTRACOM"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ID2() As Long
            Get
                ' ID2 is a second Long identifier, read independently of ID; nothing in this class
                ' relates the two.
                Dim _ret As Long = CType(StiReport.ChangeType(Me("ID2"), GetType(Long), True), Long)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property COTATVA() As Integer
            Get
                ' COTATVA is Integer while PROCTVAPZ is Short, so an expression combining the two
                ' should not assume they have the same type.
                Dim _ret As Integer = CType(StiReport.ChangeType(Me("COTATVA"), GetType(Integer), True), Integer)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property SERIE() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("SERIE"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property INENG() As Byte
            Get
                ' Byte ranges over 0..255, and CType of Nothing to Byte gives 0, so an absent
                ' value and a stored 0 read the same.
                Dim _ret As Byte = CType(StiReport.ChangeType(Me("INENG"), GetType(Byte), True), Byte)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property AFISGDPR() As Byte
            Get
                ' Same Byte handling as INENG: a test such as AFISGDPR = 1 is false both for a
                ' stored 0 and for a conversion that yields Nothing.
                Dim _ret As Byte = CType(StiReport.ChangeType(Me("AFISGDPR"), GetType(Byte), True), Byte)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ALTEXPL() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("ALTEXPL"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wExpl_F3() As String
            Get
                ' wExpl_F3 and wExpl_F4 are declared apart from wExpl_F1 and wExpl_F2, but the
                ' order of declaration has no effect because each property reads by name.
                Dim _ret As String = CType(StiReport.ChangeType(Me("wExpl_F3"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property wExpl_F4() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("wExpl_F4"), GetType(String), True), String)
                Return _ret
            End Get
        End Property
    End Class


    ''' <summary>
    ''' Typed source for the wtbl table; its properties read the row at the source's current
    ''' position as the report iterates it. Besides its own columns it offers rel_fc_data, the only
    ''' path in this file from a wtbl row to a parent row.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' The first argument names the table in the underlying data and the second names the
            ' source in the dictionary; both are "wtbl", so changing either string separates this
            ' class from data or expressions that still use the old name.
            MyBase.New("wtbl", "wtbl")
        End Sub


        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                ' The per-row quantity is Decimal, so fractional values such as 2.5 stay exact.
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property UM() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("UM"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("CONT_PROD"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                ' PRET_EAT and PRET_EA are separate Decimal columns; neither property derives one
                ' from the other, so any link between them comes from the data.
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("PRET_EAT"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("PRET_EA"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ADAOS() As Decimal
            Get
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("ADAOS"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DPRODUS() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("DPRODUS"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DATA_FACT() As Date
            Get
                ' wtbl has its own DATA_FACT with the same Date handling as the parent's; reading
                ' it does not go through rel_fc_data, so the two values can differ if the data
                ' differ.
                Dim _ret As Date = CType(StiReport.ChangeType(Me("DATA_FACT"), GetType(Date), True), Date)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property P_TVA_E() As Decimal
            Get
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("P_TVA_E"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ID_PROD() As Long
            Get
                Dim _ret As Long = CType(StiReport.ChangeType(Me("ID_PROD"), GetType(Long), True), Long)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property POZ() As Integer
            Get
                ' POZ and POZVIS are distinct Integer columns; an ordering or numbering in the
                ' layout depends on which of the two an expression names.
                Dim _ret As Integer = CType(StiReport.ChangeType(Me("POZ"), GetType(Integer), True), Integer)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ID_DOC() As Long
            Get
                Dim _ret As Long = CType(StiReport.ChangeType(Me("ID_DOC"), GetType(Long), True), Long)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property POZVIS() As Integer
            Get
                Dim _ret As Integer = CType(StiReport.ChangeType(Me("POZVIS"), GetType(Integer), True), Integer)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property INVIZF() As Short
            Get
                ' INVIZF is Short, so it is bounded by -32,768..32,767, and a Nothing result reads
                ' as 0.
                Dim _ret As Short = CType(StiReport.ChangeType(Me("INVIZF"), GetType(Short), True), Short)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property TXTTVA() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("TXTTVA"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property TVAPOZ() As Decimal
            Get
                ' TVAPOZ and VALPOZ are read per row exactly as stored; for example, 19.00 and
                ' 100.00 come back unchanged, and no summing or rounding happens here, so totals
                ' must be computed elsewhere in the report.
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("TVAPOZ"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property VALPOZ() As Decimal
            Get
                Dim _ret As Decimal = CType(StiReport.ChangeType(Me("VALPOZ"), GetType(Decimal), True), Decimal)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property rel_fc_data() As Lista_factura.Parentrel_fc_dataRelation
            Get
                ' Asks the base source for the parent of the current wtbl row through the relation
                ' named rel_fc_data, then wraps it in a new Parentrel_fc_dataRelation on every
                ' read. A wrapper kept across a row change still holds the row it was built with,
                ' while a fresh read follows the current position.
                Dim _ret As Parentrel_fc_dataRelation = New Parentrel_fc_dataRelation(Me.GetParentData("rel_fc_data"))
                Return _ret
            End Get
        End Property
    End Class


    Partial Public Class tbfcDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Binds in the same way as wtbl: "tbfc" is both the table name in the data and the
        ''' dictionary name.
        ''' </summary>
        Public Sub New()
            MyBase.New("tbfc", "tbfc")
        End Sub


        Public Overridable ReadOnly Property ID() As Long
            Get
                ' The same column names and types as the first five parent-row properties, so an
                ' expression gets the same type for ID whether it reads it from tbfc or through
                ' rel_fc_data.
                Dim _ret As Long = CType(StiReport.ChangeType(Me("ID"), GetType(Long), True), Long)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                Dim _ret As Long = CType(StiReport.ChangeType(Me("NR_DOC"), GetType(Long), True), Long)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property NR_FACT() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("NR_FACT"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property DEN_CL() As String
            Get
                Dim _ret As String = CType(StiReport.ChangeType(Me("DEN_CL"), GetType(String), True), String)
                Return _ret
            End Get
        End Property


        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                ' ID_GEST is String here as well, so a text comparison between this column and the
                ' parent-row column of the same name is consistent.
                Dim _ret As String = CType(StiReport.ChangeType(Me("ID_GEST"), GetType(String), True), String)
                Return _ret
            End Get
        End Property
    End Class
End Class
