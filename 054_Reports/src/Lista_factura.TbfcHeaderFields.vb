Imports System
Imports System.ComponentModel
Imports System.Drawing.Printing

Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs

Partial Public Class Lista_factura
    Inherits Stimulsoft.Report.StiReport
    Partial Class tbfcDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        
        ''' <summary>
        ''' Exposes each column of the report's header data table as a typed, read-only property, so
        ''' report expressions can read a column as DateTime, String, Decimal, Integer, Short, Long
        ''' or Byte instead of as a plain Object. Every getter follows one pattern: it fetches the
        ''' raw value through the source's default indexer using the column-name string, passes that
        ''' value to StiReport.ChangeType with the target type and the flag True, and then casts the
        ''' result with CType. The properties keep no state of their own. Each read goes back to the
        ''' underlying source, so repeated reads return whatever the indexer yields at that moment.
        ''' </summary>
        Public Overridable ReadOnly Property DATA_FACT() As DateTime
            Get
                ' The string given to the indexer must match the column name exactly. It is not
                ' checked at compile time, so renaming a column without changing this literal only
                ' fails when the property is read. CType unboxes the result to DateTime, and in
                ' Visual Basic an Object that is Nothing becomes the default DateTime instead of
                ' raising an error.
                Return CType(StiReport.ChangeType(Me("DATA_FACT"), GetType(DateTime), True), DateTime)
            End Get
        End Property
        
        Public Overridable ReadOnly Property ID_CF() As String
            Get
                ' With a String target, a Nothing coming back from ChangeType stays Nothing
                ' through the cast, unlike the value-typed getters, which yield a default. Callers
                ' that concatenate or measure ID_CF should allow for that.
                Return CType(StiReport.ChangeType(Me("ID_CF"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property GS_DEN() As String
            Get
                Return CType(StiReport.ChangeType(Me("GS_DEN"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CIF() As String
            Get
                ' CIF is read as text, not as a number, so leading zeros or letters stored in the
                ' column come through unchanged.
                Return CType(StiReport.ChangeType(Me("CIF"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property ADRESA() As String
            Get
                Return CType(StiReport.ChangeType(Me("ADRESA"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property LOCALITATE() As String
            Get
                Return CType(StiReport.ChangeType(Me("LOCALITATE"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property JUDET() As String
            Get
                Return CType(StiReport.ChangeType(Me("JUDET"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CONT() As String
            Get
                ' CONT is a separate column from the numbered CONT1 to CONT4 further down. Each
                ' one is looked up by its own literal.
                Return CType(StiReport.ChangeType(Me("CONT"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property BANCA() As String
            Get
                Return CType(StiReport.ChangeType(Me("BANCA"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property NR_REGCM() As String
            Get
                Return CType(StiReport.ChangeType(Me("NR_REGCM"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property EXPLICAVIZ() As String
            Get
                Return CType(StiReport.ChangeType(Me("EXPLICAVIZ"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DEN_AGENT() As String
            Get
                Return CType(StiReport.ChangeType(Me("DEN_AGENT"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wTBz_pzT() As Decimal
            Get
                ' Decimal keeps the value exact. ChangeType has to turn whatever the column holds
                ' into a Decimal; for example, a stored Double 12.5 comes out as 12.5D.
                Return CType(StiReport.ChangeType(Me("wTBz_pzT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wTTVA_pzT() As Decimal
            Get
                ' Uses the same Decimal conversion as wTBz_pzT. The two amounts are read
                ' independently, and no total or check between them is computed here.
                Return CType(StiReport.ChangeType(Me("wTTVA_pzT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wnrPozitii() As Integer
            Get
                ' Integer holds -2,147,483,648 to 2,147,483,647, so a column value outside that
                ' range cannot be represented by this property.
                Return CType(StiReport.ChangeType(Me("wnrPozitii"), GetType(Integer), True), Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wExpl_F1() As String
            Get
                Return CType(StiReport.ChangeType(Me("wExpl_F1"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wExpl_F2() As String
            Get
                Return CType(StiReport.ChangeType(Me("wExpl_F2"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property varInfAchit() As String
            Get
                Return CType(StiReport.ChangeType(Me("varInfAchit"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wIntcmFC() As String
            Get
                Return CType(StiReport.ChangeType(Me("wIntcmFC"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CUCH() As Integer
            Get
                ' CUCH is converted to Integer like wnrPozitii, so an empty value that ChangeType
                ' returns as Nothing reads here as 0.
                Return CType(StiReport.ChangeType(Me("CUCH"), GetType(Integer), True), Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wNR_CHIT() As String
            Get
                Return CType(StiReport.ChangeType(Me("wNR_CHIT"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wDATA_CHIT() As String
            Get
                ' wDATA_CHIT is read as String, not DateTime, so it carries whatever text the
                ' column holds and is not parsed into a date here.
                Return CType(StiReport.ChangeType(Me("wDATA_CHIT"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property SUMACHIT() As Decimal
            Get
                ' SUMACHIT is Decimal while wNR_CHIT and wSeriaCH are strings, so only this value
                ' of the group can take part in arithmetic without further conversion.
                Return CType(StiReport.ChangeType(Me("SUMACHIT"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wSeriaCH() As String
            Get
                Return CType(StiReport.ChangeType(Me("wSeriaCH"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wTotSumaW() As String
            Get
                ' wTotSumaW is text even though its neighbours hold amounts. No numeric value is
                ' derived from it here.
                Return CType(StiReport.ChangeType(Me("wTotSumaW"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property APL_TI() As String
            Get
                Return CType(StiReport.ChangeType(Me("APL_TI"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DATASCAD() As DateTime
            Get
                ' DATASCAD is converted to DateTime with the same Nothing-to-default behaviour as
                ' DATA_FACT, so a missing value is indistinguishable from the default date.
                Return CType(StiReport.ChangeType(Me("DATASCAD"), GetType(DateTime), True), DateTime)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DEN_EXPED() As String
            Get
                Return CType(StiReport.ChangeType(Me("DEN_EXPED"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property EX_SERIE_B() As String
            Get
                Return CType(StiReport.ChangeType(Me("EX_SERIE_B"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property EX_NR_B() As String
            Get
                Return CType(StiReport.ChangeType(Me("EX_NR_B"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property ELIBERAT_B() As String
            Get
                Return CType(StiReport.ChangeType(Me("ELIBERAT_B"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property MIJLOC_AUTO() As String
            Get
                Return CType(StiReport.ChangeType(Me("MIJLOC_AUTO"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property MIJLOC_AUTO_NR() As String
            Get
                Return CType(StiReport.ChangeType(Me("MIJLOC_AUTO_NR"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DATA_E() As DateTime
            Get
                ' DATA_E is a DateTime, but the matching ORA_E below is a separate String column.
                ' Any combined date and time has to be built by the caller.
                Return CType(StiReport.ChangeType(Me("DATA_E"), GetType(DateTime), True), DateTime)
            End Get
        End Property
        
        Public Overridable ReadOnly Property ORA_E() As String
            Get
                ' ORA_E is returned as text, so its format is exactly what the source stores.
                Return CType(StiReport.ChangeType(Me("ORA_E"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CONTRACT() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONTRACT"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CONT1() As String
            Get
                ' The numbered CONT and BANCA columns are each read on their own. Nothing here
                ' ties CONT1 to BANCA1 beyond the shared suffix.
                Return CType(StiReport.ChangeType(Me("CONT1"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property BANCA1() As String
            Get
                Return CType(StiReport.ChangeType(Me("BANCA1"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CONT2() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONT2"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property BANCA2() As String
            Get
                Return CType(StiReport.ChangeType(Me("BANCA2"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CONT3() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONT3"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property BANCA3() As String
            Get
                Return CType(StiReport.ChangeType(Me("BANCA3"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CONT4() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONT4"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property BANCA4() As String
            Get
                Return CType(StiReport.ChangeType(Me("BANCA4"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property PROCTVAPZ() As Short
            Get
                ' Short holds only -32,768 to 32,767. A stored 19 converts to 19S, but a value
                ' beyond that range cannot fit this property type.
                Return CType(StiReport.ChangeType(Me("PROCTVAPZ"), GetType(Short), True), Short)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CURSE() As Decimal
            Get
                ' CURSE is Decimal, so a stored value such as 4.9735 keeps all four decimal places
                ' instead of picking up binary rounding.
                Return CType(StiReport.ChangeType(Me("CURSE"), GetType(Decimal), True), Decimal)
            End Get
        End Property
        
        Public Overridable ReadOnly Property TXCVVALUT() As String
            Get
                Return CType(StiReport.ChangeType(Me("TXCVVALUT"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property TXCURS() As String
            Get
                Return CType(StiReport.ChangeType(Me("TXCURS"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property TXINTRACOM() As String
            Get
                Return CType(StiReport.ChangeType(Me("TXINTRACOM"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property ID2() As Long
            Get
                ' ID2 is the only Long here, giving a 64-bit range where the other integer columns
                ' are 32-bit or narrower.
                Return CType(StiReport.ChangeType(Me("ID2"), GetType(Long), True), Long)
            End Get
        End Property
        
        Public Overridable ReadOnly Property COTATVA() As Integer
            Get
                ' COTATVA is read as Integer while PROCTVAPZ is Short, so code that compares the
                ' two widens the Short first.
                Return CType(StiReport.ChangeType(Me("COTATVA"), GetType(Integer), True), Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property SERIE() As String
            Get
                Return CType(StiReport.ChangeType(Me("SERIE"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property INENG() As Byte
            Get
                ' Byte holds 0 to 255. Negative or larger values cannot be represented, and an
                ' empty value that ChangeType returns as Nothing reads as 0.
                Return CType(StiReport.ChangeType(Me("INENG"), GetType(Byte), True), Byte)
            End Get
        End Property
        
        Public Overridable ReadOnly Property AFISGDPR() As Byte
            Get
                ' AFISGDPR uses the same Byte conversion as INENG, so both read as 0 when their
                ' value comes back as Nothing.
                Return CType(StiReport.ChangeType(Me("AFISGDPR"), GetType(Byte), True), Byte)
            End Get
        End Property
        
        Public Overridable ReadOnly Property ALTEXPL() As String
            Get
                ' ALTEXPL is a separate column from the wExpl_F fields around it. Nothing here
                ' chooses between it and them.
                Return CType(StiReport.ChangeType(Me("ALTEXPL"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wExpl_F3() As String
            Get
                ' wExpl_F3 follows the same String pattern as wExpl_F1 and wExpl_F2, read by its
                ' own literal column name.
                Return CType(StiReport.ChangeType(Me("wExpl_F3"), GetType(String), True), String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property wExpl_F4() As String
            Get
                ' wExpl_F4 is the last property of the source. Any new column added later needs
                ' its own getter written with the same indexer, ChangeType and CType steps.
                Return CType(StiReport.ChangeType(Me("wExpl_F4"), GetType(String), True), String)
            End Get
        End Property
        
    End Class
    
End Class
