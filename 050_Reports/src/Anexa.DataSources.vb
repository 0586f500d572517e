' Gives the Stimulsoft report Anexa two nested data source classes that read named columns of a
' data row as typed, read-only properties. Every getter follows one pattern: it fetches the raw
' cell through the inherited Item indexer by column name, passes it to StiReport.ChangeType with
' the target type and True, then applies the matching Visual Basic cast. Nothing is cached or
' computed, so each read reflects whatever row the report engine has the source on at that moment.
' The two classes share no state with each other.
Partial Public Class Anexa
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Typed view over eight columns of the "wBC" data source. Column names are plain strings
    ''' inside each getter, so a misspelt name is not caught when the code compiles and surfaces
    ''' only when that property is read.
    ''' </summary>
    Public Class wBCDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Passes "wBC" as both base-constructor arguments, the name in source and the data
            ' source name, so the two stay identical; a rename has to change both strings
            ' together.
            MyBase.New("wBC", "wBC")
        End Sub

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Dim result As String
                ' Item returns the untyped value of column DENUMIRE for the current row.
                ' ChangeType converts it to String, with True as its third argument, and CStr then
                ' turns the returned Object into the declared type. Every getter below repeats
                ' this two-step conversion with its own column name and type.
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DENUMIRE"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Dim result As Decimal
                ' CANTITATE is returned as Decimal, so fractional quantities keep their exact
                ' decimal digits, with no binary rounding. If the result cannot be turned into a
                ' Decimal, CDec raises an exception rather than returning zero.
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CANTITATE"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PRET_EA"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD() As Long
            Get
                Dim result As Long
                ' ID_PROD is read as a 64-bit Long, so identifiers beyond the Int32 range still
                ' fit without overflow.
                result = CLng(Stimulsoft.Report.StiReport.ChangeType(Me.Item("ID_PROD"), GetType(Long), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PRET_EAT"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property UM() As String
            Get
                Dim result As String
                ' UM passes through the same String conversion as DENUMIRE; any trimming or casing
                ' is left to the data, since nothing here alters the text.
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("UM"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property P_TVA_I() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("P_TVA_I"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property GRP() As Short
            Get
                Dim result As Short
                ' GRP is narrowed to Short, so only values from -32768 to 32767 fit the return
                ' type; anything outside that range cannot be represented by this property.
                result = CShort(Stimulsoft.Report.StiReport.ChangeType(Me.Item("GRP"), GetType(Short), True))
                Return result
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Typed view over the "wDE" data source, built the same way as wBCDataSource but with String,
    ''' Long, Date and many Decimal columns. Each getter is Overridable, so a derived source can
    ''' replace a column read with its own logic while callers keep the same property.
    ''' </summary>
    Public Class wDEDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' As in wBCDataSource, the name in source and the data source name are both "wDE" and
            ' must be changed together.
            MyBase.New("wDE", "wDE")
        End Sub

        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DEN_CF"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property NUMAR() As Long
            Get
                Dim result As Long
                ' NUMAR is converted to a number, so leading zeros in a stored value are lost: a
                ' stored "007" would come back as 7.
                result = CLng(Stimulsoft.Report.StiReport.ChangeType(Me.Item("NUMAR"), GetType(Long), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property CIF() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CIF"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property BANCA() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("BANCA"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property CONT() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CONT"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property ADRESA() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("ADRESA"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property NR_FACT() As Long
            Get
                Dim result As Long
                ' NR_FACT follows the same Long conversion as NUMAR, so it has the same numeric
                ' range and the same loss of leading zeros.
                result = CLng(Stimulsoft.Report.StiReport.ChangeType(Me.Item("NR_FACT"), GetType(Long), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property DATA_FACT() As Date
            Get
                Dim result As Date
                ' DATA_FACT comes back as a full Date, including time of day. Showing only the
                ' date depends on how the report formats it, not on this getter.
                result = CDate(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DATA_FACT"), GetType(Date), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property NR_REGCM() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("NR_REGCM"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property LOCALITATE() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("LOCALITATE"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property JUDET() As String
            Get
                Dim result As String
                result = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("JUDET"), GetType(String), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TOTF() As Decimal
            Get
                Dim result As Decimal
                ' TOTF and the other Decimal totals are returned exactly as stored. No getter
                ' computes one value from another, so TOTF is not checked against TFT plus TVA
                ' here; any consistency between them rests on the data supplied.
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TOTF"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TOTFFT() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TOTFFT"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TMATFT() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TMATFT"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TMATTVA() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TMATTVA"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TMANFT() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TMANFT"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TMANTVA() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TMANTVA"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property PROCMANOP() As Decimal
            Get
                Dim result As Decimal
                ' The PROC-prefixed columns are plain Decimals like the totals, and no scaling is
                ' applied here. A value stored as 19 stays 19, and a stored 0.19 stays 0.19, so
                ' which form the report expects has to match the data.
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PROCMANOP"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property PROCBE() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PROCBE"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property PROCCI() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PROCCI"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property PROCCAM() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("PROCCAM"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TOT1() As Decimal
            Get
                Dim result As Decimal
                ' TOT1 and SCAM use the same Decimal conversion; neither is derived from the PROC
                ' columns inside this class.
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TOT1"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property SCAM() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("SCAM"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property CD() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CD"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property CI() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CI"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property BE() As Decimal
            Get
                Dim result As Decimal
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("BE"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TFT() As Decimal
            Get
                Dim result As Decimal
                ' TFT is one more stored Decimal. Any arithmetic that combines it with TVA or the
                ' other totals happens wherever the values are read, not in this getter.
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TFT"), GetType(Decimal), True))
                Return result
            End Get
        End Property

        Public Overridable ReadOnly Property TVA() As Decimal
            Get
                Dim result As Decimal
                ' TVA is the last column of wDE. Adding a column means writing another getter in
                ' this same pattern, with the exact column name and the matching GetType and cast,
                ' because a mismatch between them fails only when the property is read.
                result = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("TVA"), GetType(Decimal), True))
                Return result
            End Get
        End Property
    End Class

End Class
