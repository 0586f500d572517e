' Extends the report with a typed data source for a table registered as "wtbl". Each read-only
' property reads one column from the source's current row through Item and converts it with
' ChangeType to its declared type, so report expressions get typed values instead of raw objects.
Partial Public Class Lista_Balanata
    Inherits Stimulsoft.Report.StiReport
    
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        
        Public Sub New()
            ' Both the name and the alias are "wtbl"; data supplied to the report must be
            ' registered under this name to reach this source.
            MyBase.New("wtbl", "wtbl")
        End Sub
        
        Public Overridable ReadOnly Property CONT() As String
            Get
                ' The key passed to Item must match the column name, and the value is converted
                ' again on every read rather than cached.
                Dim _temp As String = CType(ChangeType(Me.Item("CONT"),GetType(String),True),String)
                Return _temp
            End Get
        End Property
        
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Dim _temp As String = CType(ChangeType(Me.Item("DENUMIRE"),GetType(String),True),String)
                Return _temp
            End Get
        End Property
        
        Public Overridable ReadOnly Property DB_I() As Decimal
            Get
                ' If ChangeType returns Nothing, CType to Decimal yields 0, so an empty cell reads
                ' as zero, not Nothing.
                Dim _temp As Decimal = CType(ChangeType(Me.Item("DB_I"),GetType(Decimal),True),Decimal)
                Return _temp
            End Get
        End Property
        
        Public Overridable ReadOnly Property CR_I() As Decimal
            Get
                Dim _temp As Decimal = CType(ChangeType(Me.Item("CR_I"),GetType(Decimal),True),Decimal)
                Return _temp
            End Get
        End Property
        
        Public Overridable ReadOnly Property DB_R() As Decimal
            Get
                Dim _temp As Decimal = CType(ChangeType(Me.Item("DB_R"),GetType(Decimal),True),Decimal)
                Return _temp
            End Get
        End Property
        
        Public Overridable ReadOnly Property CR_R() As Decimal
            Get
                Dim _temp As Decimal = CType(ChangeType(Me.Item("CR_R"),GetType(Decimal),True),Decimal)
                Return _temp
            End Get
        End Property
        
        Public Overridable ReadOnly Property TOT() As Integer
            Get
                ' TOT is the only column read as Integer; a Nothing result becomes 0 here too.
                Dim _temp As Integer = CType(ChangeType(Me.Item("TOT"),GetType(Integer),True),Integer)
                Return _temp
            End Get
        End Property
    End Class
End Class
