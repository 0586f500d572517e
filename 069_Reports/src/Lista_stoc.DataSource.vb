' Gives the report a typed view of its "wtbl" data table. The nested wtblDataSource registers
' itself under that name and exposes one read-only property per column. Each getter looks up its
' column through Item and passes the raw value to StiReport.ChangeType with the target type and
' True as the third argument. It then applies the matching Visual Basic conversion. The properties
' keep no state of their own, so each read reflects whatever value Item returns at that moment.
Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Both the name and the alias are "wtbl". Every getter below looks its column up by
            ' string, so the bound table must have columns with exactly these names.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' If ChangeType yields Nothing, CStr leaves it as Nothing, so callers formatting
                ' this value must allow for Nothing.
                Dim retVal As String = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DENUMIRE"), GetType(String), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property ID_CF() As Integer
            Get
                ' CInt turns Nothing into 0, so a zero here cannot be told apart from an absent
                ' value. A value outside the Integer range makes CInt throw an OverflowException.
                Dim retVal As Integer = CInt(Stimulsoft.Report.StiReport.ChangeType(Me.Item("ID_CF"), GetType(Integer), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_SUMA() As String
            Get
                Dim retVal As String = CStr(Stimulsoft.Report.StiReport.ChangeType(Me.Item("CONT_SUMA"), GetType(String), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' CDate of Nothing gives the default Date value, which a layout would print as
                ' that date unless it is filtered out; DATAS behaves the same way.
                Dim retVal As Date = CDate(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DATA"), GetType(Date), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property ZILE_SCADENTE() As Integer
            Get
                Dim retVal As Integer = CInt(Stimulsoft.Report.StiReport.ChangeType(Me.Item("ZILE_SCADENTE"), GetType(Integer), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property S1() As Decimal
            Get
                ' The ChangeType-then-CDec pattern is repeated for S2, S3, S4, SUMA and S_PLIN,
                ' and Nothing becomes 0 in each.
                Dim retVal As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("S1"), GetType(Decimal), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property S2() As Decimal
            Get
                Dim retVal As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("S2"), GetType(Decimal), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property S3() As Decimal
            Get
                Dim retVal As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("S3"), GetType(Decimal), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property S4() As Decimal
            Get
                Dim retVal As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("S4"), GetType(Decimal), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property SUMA() As Decimal
            Get
                Dim retVal As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("SUMA"), GetType(Decimal), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property NUMAR() As Long
            Get
                ' NUMAR is read as Long, so values too large for the Integer getters are kept
                ' intact here.
                Dim retVal As Long = CLng(Stimulsoft.Report.StiReport.ChangeType(Me.Item("NUMAR"), GetType(Long), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property DATAS() As Date
            Get
                Dim retVal As Date = CDate(Stimulsoft.Report.StiReport.ChangeType(Me.Item("DATAS"), GetType(Date), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property S_PLIN() As Decimal
            Get
                Dim retVal As Decimal = CDec(Stimulsoft.Report.StiReport.ChangeType(Me.Item("S_PLIN"), GetType(Decimal), True))
                Return retVal
            End Get
        End Property

        Public Overridable ReadOnly Property ZINTARZ() As Integer
            Get
                ' As with ID_CF and ZILE_SCADENTE, an absent value reads as 0 rather than raising
                ' an error.
                Dim retVal As Integer = CInt(Stimulsoft.Report.StiReport.ChangeType(Me.Item("ZINTARZ"), GetType(Integer), True))
                Return retVal
            End Get
        End Property
    End Class
End Class
