Partial Public Class Listapontaj
  Inherits Stimulsoft.Report.StiReport

Partial Public Class vnzDataSource
  Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

#Region " DataSource rows "
  ''' <summary>
  ''' Z1 through Z31 are one column per day of the month. All 31 are always declared and registered,
  ''' whatever the length of the month.
  ''' </summary>
  Public Overridable ReadOnly Property Z1() As String
    Get
      ' Each accessor reads its column by the literal name in Me("..."). That name must match the
      ' name registered in InitializeComponent8, so renaming one without the other breaks the
      ' lookup. Values pass through ChangeType instead of a plain cast, and CStr/CInt only narrow
      ' the already converted result.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z1"), GetType(String), True))
    End Get
  End Property
  ''' <summary>
  ''' Z2 through Z31 differ from Z1 only in the digit, which appears three times: in the property
  ''' name, in the string passed to the indexer, and in the column registered in
  ''' InitializeComponent8. Adding or renaming a day column means changing all three together.
  ''' </summary>
  Public Overridable ReadOnly Property Z2() As String
    Get
      ' Nothing is cached here. Me("Z2") is evaluated on every read, so the result follows
      ' whichever row the source is positioned on at that moment.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z2"), GetType(String), True))
    End Get
  End Property
  ''' <summary>
  ''' Every accessor is Overridable, so a class derived from vnzDataSource can change how one column
  ''' is read. The column itself is still registered only in InitializeComponent8 and keeps its
  ''' registered type.
  ''' </summary>
  Public Overridable ReadOnly Property Z3() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z3"), GetType(String), True))
    End Get
  End Property
  ''' <summary>
  ''' The properties are ReadOnly and have no backing field, so the row data is the only source of
  ''' their values. Changing a day value has to happen in the underlying table, not through these
  ''' accessors.
  ''' </summary>
  Public Overridable ReadOnly Property Z4() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z4"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z5() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z5"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z6() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z6"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z7() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z7"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z8() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z8"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z9() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z9"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z10() As String
    Get
      ' Z10 is the first two-digit day. Column names are looked up as whole strings, so "Z10" and
      ' "Z1" are unrelated keys even though one starts with the other.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z10"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z11() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z11"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z12() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z12"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z13() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z13"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z14() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z14"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z15() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z15"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z16() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z16"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z17() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z17"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z18() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z18"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z19() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z19"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z20() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z20"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z21() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z21"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z22() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z22"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z23() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z23"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z24() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z24"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z25() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z25"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z26() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z26"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z27() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z27"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z28() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z28"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z29() As String
    Get
      ' Z29, Z30 and Z31 are read exactly like the other days. Nothing in this class consults the
      ' month, so for a 28-day month these three return only what the row itself holds for those
      ' columns.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z29"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z30() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z30"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property Z31() As String
    Get
      ' Z31 closes the day block. In the registration list STR_ORELUC follows Z31 directly, the
      ' same order the accessors use here, so each accessor lines up with its column's position in
      ' that list.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("Z31"), GetType(String), True))
    End Get
  End Property
  ''' <summary>
  ''' The totals from here on are typed as String, like the day columns, so they are not summed
  ''' numerically here.
  ''' </summary>
  Public Overridable ReadOnly Property STR_ORELUC() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("STR_ORELUC"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property ORESUP_1() As String
    Get
      ' ORESUP_1 and ORESUP_2 are two separate columns, each read on its own. No accessor here
      ' combines them or relates them to STR_ORELUC.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("ORESUP_1"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property ORESUP_2() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("ORESUP_2"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property ORENOAPTE() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("ORENOAPTE"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property ORE_INVOIRI() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("ORE_INVOIRI"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property SORE_NEMOTIV() As String
    Get
      ' SORE_NEMOTIV is read as text like the other totals. Any check that it holds digits happens
      ' outside this class.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("SORE_NEMOTIV"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property SORE_CFP() As String
    Get
      ' SORE_CFP ends the run of String columns that started at Z1. The next accessor is the only
      ' point in this class where the GetType argument and the outer cast change.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("SORE_CFP"), GetType(String), True))
    End Get
  End Property
  ''' <summary>
  ''' ID_SUBUNIT is the only accessor here that is not a String. Its Integer type and the CInt
  ''' conversion must stay in step with the Int32 type registered for this column in
  ''' InitializeComponent8.
  ''' </summary>
  Public Overridable ReadOnly Property ID_SUBUNIT() As Integer
    Get
      ' In Visual Basic Integer is System.Int32, so the return type, GetType(Integer) and the
      ' GetType(System.Int32) registration all name one type. CInt then turns the Object returned
      ' by ChangeType into that Integer.
      Return CInt(Stimulsoft.Report.StiReport.ChangeType(Me("ID_SUBUNIT"), GetType(Integer), True))
    End Get
  End Property
  Public Overridable ReadOnly Property DENSUBUNIT() As String
    Get
      ' DENSUBUNIT sits right after ID_SUBUNIT in both lists but is its own String column. This
      ' getter reads it directly and does not derive it from ID_SUBUNIT.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("DENSUBUNIT"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property NUME() As String
    Get
      ' NUME returns the row's text with only the String conversion applied. No trimming or case
      ' change happens here.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("NUME"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property FUNCTIE() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("FUNCTIE"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property SA() As String
    Get
      ' SA, DU, CO and BO each read the column that has the same name as the property. The short
      ' names are used verbatim in the indexer and must match the registration exactly.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("SA"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property DU() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("DU"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property CAMP_IN() As String
    Get
      ' CAMP_IN is a String column like its neighbours. A new typed accessor for another
      ' registered column would copy this same three-part pattern.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("CAMP_IN"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property CO() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("CO"), GetType(String), True))
    End Get
  End Property
  Public Overridable ReadOnly Property BO() As String
    Get
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("BO"), GetType(String), True))
    End Get
  End Property
  ''' <summary>
  ''' Typed accessors stop at BP. Columns registered after it, such as AM, GRUPA, IS1 through IS31,
  ''' Z_CASAT, ORELP, MARCA and ORE_SOMTEH, are reached only through the Me("...") indexer by name.
  ''' Z_CASAT and ORELP are Int32 and ORE_SOMTEH is Int16.
  ''' </summary>
  Public Overridable ReadOnly Property BP() As String
    Get
      ' Besides the columns listed above, CAMP_M, PRM, TORENELUC and LP are also registered after
      ' BP without accessors. ORE_SOMTEH is registered as Int16, so a typed accessor for it would
      ' pair GetType(Short) with CShort, the way ID_SUBUNIT pairs GetType(Integer) with CInt.
      Return CStr(Stimulsoft.Report.StiReport.ChangeType(Me("BP"), GetType(String), True))
    End Get
  End Property
#End Region

  ''' <summary>
  ''' The source is created without columns. InitializeComponent8 registers them on the vnz instance
  ''' after construction.
  ''' </summary>
  Public Sub New()
    ' Both names passed here are "vnz", the same as the report field. Expressions and the
    ' accessors above locate this source by that name, so it must change everywhere together.
    MyBase.New("vnz", "vnz")
  End Sub

End Class
#Region " StiReport Designer generated code - do not modify"
#Region " Component Designer generated code "

  Public Sub InitializeComponent8()
    Me.Pages.Clear()
    Me.Pages.AddRange(New Stimulsoft.Report.Components.StiPage() {Me.Page1})
    Me.vnz.Columns.AddRange(New Stimulsoft.Report.Dictionary.StiDataColumn() {New Stimulsoft.Report.Dictionary.StiDataColumn("Z1", "Z1", "Z1", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z2", "Z2", "Z2", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z3", "Z3", "Z3", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z4", "Z4", "Z4", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z5", "Z5", "Z5", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z6", "Z6", "Z6", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z7", "Z7", "Z7", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z8", "Z8", "Z8", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z9", "Z9", "Z9", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z10", "Z10", "Z10", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z11", "Z11", "Z11", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z12", "Z12", "Z12", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z13", "Z13", "Z13", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z14", "Z14", "Z14", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z15", "Z15", "Z15", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z16", "Z16", "Z16", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z17", "Z17", "Z17", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z18", "Z18", "Z18", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z19", "Z19", "Z19", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z20", "Z20", "Z20", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z21", "Z21", "Z21", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z22", "Z22", "Z22", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z23", "Z23", "Z23", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z24", "Z24", "Z24", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z25", "Z25", "Z25", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z26", "Z26", "Z26", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z27", "Z27", "Z27", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z28", "Z28", "Z28", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z29", "Z29", "Z29", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z30", "Z30", "Z30", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z31", "Z31", "Z31", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("STR_ORELUC", "STR_ORELUC", "STR_ORELUC", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORESUP_1", "ORESUP_1", "ORESUP_1", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORESUP_2", "ORESUP_2", "ORESUP_2", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORENOAPTE", "ORENOAPTE", "ORENOAPTE", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE_INVOIRI", "ORE_INVOIRI", "ORE_INVOIRI", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SORE_NEMOTIV", "SORE_NEMOTIV", "SORE_NEMOTIV", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SORE_CFP", "SORE_CFP", "SORE_CFP", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ID_SUBUNIT", "ID_SUBUNIT", "ID_SUBUNIT", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("DENSUBUNIT", "DENSUBUNIT", "DENSUBUNIT", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("NUME", "NUME", "NUME", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("FUNCTIE", "FUNCTIE", "FUNCTIE", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("SA", "SA", "SA", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("DU", "DU", "DU", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAMP_IN", "CAMP_IN", "CAMP_IN", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CO", "CO", "CO", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BO", "BO", "BO", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("BP", "BP", "BP", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("AM", "AM", "AM", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("CAMP_M", "CAMP_M", "CAMP_M", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("PRM", "PRM", "PRM", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("GRUPA", "GRUPA", "GRUPA", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("TORENELUC", "TORENELUC", "TORENELUC", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("LP", "LP", "LP", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS1", "IS1", "IS1", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS2", "IS2", "IS2", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS3", "IS3", "IS3", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS4", "IS4", "IS4", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS5", "IS5", "IS5", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS6", "IS6", "IS6", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS7", "IS7", "IS7", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS8", "IS8", "IS8", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS9", "IS9", "IS9", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS10", "IS10", "IS10", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS11", "IS11", "IS11", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS12", "IS12", "IS12", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS13", "IS13", "IS13", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS14", "IS14", "IS14", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS15", "IS15", "IS15", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS16", "IS16", "IS16", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS17", "IS17", "IS17", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS18", "IS18", "IS18", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS19", "IS19", "IS19", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS20", "IS20", "IS20", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS21", "IS21", "IS21", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS22", "IS22", "IS22", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS23", "IS23", "IS23", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS24", "IS24", "IS24", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS25", "IS25", "IS25", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS26", "IS26", "IS26", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS27", "IS27", "IS27", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS28", "IS28", "IS28", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS29", "IS29", "IS29", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS30", "IS30", "IS30", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("IS31", "IS31", "IS31", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("Z_CASAT", "Z_CASAT", "Z_CASAT", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORELP", "ORELP", "ORELP", GetType(System.Int32)), New Stimulsoft.Report.Dictionary.StiDataColumn("MARCA", "MARCA", "MARCA", GetType(System.String)), New Stimulsoft.Report.Dictionary.StiDataColumn("ORE_SOMTEH", "ORE_SOMTEH", "ORE_SOMTEH", GetType(System.Int16))})
    Me.DataSources.Add(Me.vnz)
  End Sub
#End Region
#End Region

End Class
