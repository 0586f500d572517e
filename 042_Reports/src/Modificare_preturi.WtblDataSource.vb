Partial Public Class Modificare_preturi
    Inherits Stimulsoft.Report.StiReport

#Region "wtblDataSource"
    ''' <summary>
    ''' Typed wrapper over the report data source named "wtbl". Each property reads one column of
    ''' the current row by name and converts it to a fixed .NET type, so report expressions can use
    ''' typed members instead of raw column objects.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' "wtbl" is passed twice to the base constructor, once for each of its two name
            ' arguments. The column lookups below all run against the source registered this way.
            MyBase.New("wtbl", "wtbl")
        End Sub

        ''' <summary>
        ''' Every property is Overridable, so a subclass can change how a column is read without
        ''' changing the report code that calls the property.
        ''' </summary>
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                ' Reads the "CANTITATE" column through the base indexer, passes it to
                ' StiReport.ChangeType with Decimal as the target type and True as the third
                ' argument, then casts the result with CDec. Every property below follows this
                ' same pattern; only the column name and target type differ.
                Dim columnValue As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property UM() As String
            Get
                ' The property binds to a column only through the string literal, not through its
                ' own name. Renaming the column in the data without changing this string breaks
                ' the lookup.
                Dim columnValue As String = CStr(Stimulsoft.Report.StiReport.ChangeType(Me("UM"), GetType(String), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                Dim columnValue As String = CStr(Stimulsoft.Report.StiReport.ChangeType(Me("ID_GEST"), GetType(String), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                Dim columnValue As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EAT"), GetType(Decimal), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Dim columnValue As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EA"), GetType(Decimal), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                ' The value is cast with CLng. If ChangeType returns something that cannot become
                ' a Long, the cast throws when the report evaluates the property.
                Dim columnValue As Long = CLng(Stimulsoft.Report.StiReport.ChangeType(Me("NR_DOC"), GetType(Long), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' CDate throws on any value that ChangeType did not turn into something
                ' convertible to Date.
                Dim columnValue As Date = CDate(Stimulsoft.Report.StiReport.ChangeType(Me("DATA"), GetType(Date), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property ID() As Long
            Get
                Dim columnValue As Long = CLng(Stimulsoft.Report.StiReport.ChangeType(Me("ID"), GetType(Long), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Dim columnValue As String = CStr(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_GEST"), GetType(String), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property POZ() As Integer
            Get
                ' POZ is narrower than the Long properties. A stored value such as 3000000000 is
                ' above Integer.MaxValue (2147483647), so CInt raises an OverflowException.
                Dim columnValue As Integer = CInt(Stimulsoft.Report.StiReport.ChangeType(Me("POZ"), GetType(Integer), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property PR_DENUMIRE() As String
            Get
                Dim columnValue As String = CStr(Stimulsoft.Report.StiReport.ChangeType(Me("PR_DENUMIRE"), GetType(String), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_EAT_T() As Decimal
            Get
                ' This value is read from its own column as stored. It is not calculated here from
                ' PRET_EAT or P_TVA_E.
                Dim columnValue As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EAT_T"), GetType(Decimal), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property P_TVA_E() As Decimal
            Get
                Dim columnValue As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me("P_TVA_E"), GetType(Decimal), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_EAT_TFT() As Decimal
            Get
                ' This is also a stored column value with no arithmetic. Any relation to the other
                ' price columns depends on the data, not on this class.
                Dim columnValue As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me("PRET_EAT_TFT"), GetType(Decimal), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property GESTIONAR() As String
            Get
                Dim columnValue As String = CStr(Stimulsoft.Report.StiReport.ChangeType(Me("GESTIONAR"), GetType(String), True))
                Return columnValue
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD() As Long
            Get
                ' ID_PROD is read as Long, the same way as ID and NR_DOC.
                Dim columnValue As Long = CLng(Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD"), GetType(Long), True))
                Return columnValue
            End Get
        End Property

    End Class
#End Region

End Class
