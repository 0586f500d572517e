' Gives typed, read-only access to the columns of a report data source registered as "wtbl",
' nested in the Lista_persoane report. Each property reads one column of the source's current row
' through the base indexer and passes the raw value to StiReport.ChangeType, then casts the result
' to the property's declared type. No state is kept beyond what the base StiDataTableSource holds,
' so each read reflects whichever row the report engine has positioned the source on.
Imports System.Collections.Generic
Partial Public Class Lista_persoane
    Inherits Stimulsoft.Report.StiReport
    ''' <summary>
    ''' Subclassing StiDataTableSource lets the report dictionary treat this as a table source while
    ''' report expressions get typed members instead of untyped indexer lookups.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        Public Sub New()
            ' Both the name and the alias are "wtbl"; the data the report is given must be
            ' registered under that name for this source to bind to it.
            MyBase.New("wtbl", "wtbl")
        End Sub
        
        Public Overridable ReadOnly Property NUME() As String
            Get
                ' The string passed to Me(...) must match the column name in the bound table
                ' exactly; renaming the property alone is harmless, but editing this literal
                ' changes which column is read.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NUME"), GetType(String), True),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Date columns go through the same ChangeType call; whatever it returns for a missing or
        ''' null value is what this property returns, since the getter adds no default of its own.
        ''' </summary>
        Public Overridable ReadOnly Property DATA_ANG() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA_ANG"), GetType(Date), True),Date)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DATA_LICH() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA_LICH"), GetType(Date), True),Date)
            End Get
        End Property
        
        ''' <summary>
        ''' CNP is exposed as Decimal, not String, so any formatting it needs is left to the report
        ''' layout that prints it.
        ''' </summary>
        Public Overridable ReadOnly Property CNP() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CNP"), GetType(Decimal), True),Decimal)
            End Get
        End Property
        
        Public Overridable ReadOnly Property SALARIU() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("SALARIU"), GetType(Decimal), True),Decimal)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DEN_SUBUNIT() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DEN_SUBUNIT"), GetType(String), True),String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property FUNCTIE() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FUNCTIE"), GetType(String), True),String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DENTIPANG() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENTIPANG"), GetType(String), True),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Integer properties such as this one rely on ChangeType to turn the stored value into
        ''' Integer before CType narrows the returned Object.
        ''' </summary>
        Public Overridable ReadOnly Property NORMAZI() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NORMAZI"), GetType(Integer), True),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property VEC_ANI() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("VEC_ANI"), GetType(Integer), True),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property VEC_LUNI() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("VEC_LUNI"), GetType(Integer), True),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property FUNCBAZA() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("FUNCBAZA"), GetType(Integer), True),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property NRPERS_INT() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NRPERS_INT"), GetType(Integer), True),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Text columns are returned as String after the same conversion, with no trimming or other
        ''' cleanup.
        ''' </summary>
        Public Overridable ReadOnly Property INF_CONTRACT() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("INF_CONTRACT"), GetType(String), True),String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property MARCA() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("MARCA"), GetType(String), True),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reading DATA_EXPIR_CT, DATA_SF_SUSPEND and the later date columns follows the same
        ''' pattern, so adding a new column means copying one getter and changing both the literal
        ''' and the GetType argument.
        ''' </summary>
        Public Overridable ReadOnly Property DATA_EXPIR_CT() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA_EXPIR_CT"), GetType(Date), True),Date)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DATA_SF_SUSPEND() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA_SF_SUSPEND"), GetType(Date), True),Date)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DATA_NAST() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA_NAST"), GetType(Date), True),Date)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DATAASIGI() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATAASIGI"), GetType(Date), True),Date)
            End Get
        End Property
        
        ''' <summary>
        ''' Overridable on every property lets a derived source replace one column's conversion
        ''' without touching the others.
        ''' </summary>
        Public Overridable ReadOnly Property DATAASIGE() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATAASIGE"), GetType(Date), True),Date)
            End Get
        End Property
        
    End Class
    
End Class
