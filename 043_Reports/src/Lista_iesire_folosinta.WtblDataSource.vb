' Defines a typed data source for a Stimulsoft report, nested in the report's partial class. The
' source registers a table named "wtbl" and exposes each column as a read-only property, so report
' expressions can read cells with fixed .NET types instead of raw objects.
Partial Public Class Lista_iesire_folosinta
    Inherits Stimulsoft.Report.StiReport
    
    ''' <summary>
    ''' Each property reads the current row's value by column name through the source indexer, so
    ''' each string literal must match the underlying column name exactly.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        
        Public Sub New()
            ' The same string is passed as both constructor arguments, giving the name under which
            ' the report finds this source.
            MyBase.New("wtbl", "wtbl")
        End Sub
        
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' ChangeType performs the actual conversion; the surrounding CType only retypes
                ' the returned Object.
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DENUMIRE"),GetType(String),true),String)
            End Get
        End Property
        
        Public Overridable ReadOnly Property NR_INV() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("NR_INV"),GetType(Integer),true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property COD_CL() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("COD_CL"),GetType(Integer),true),Integer)
            End Get
        End Property
        
        Public Overridable ReadOnly Property DATA_SCFUNC() As Date
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("DATA_SCFUNC"),GetType(Date),true),Date)
            End Get
        End Property
        
        Public Overridable ReadOnly Property GEST() As String
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("GEST"),GetType(String),true),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Decimal, unlike the three Integer columns, keeps fractional digits.
        ''' </summary>
        Public Overridable ReadOnly Property VAL_INV() As Decimal
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("VAL_INV"),GetType(Decimal),true),Decimal)
            End Get
        End Property
        
        Public Overridable ReadOnly Property CANTITATE() As Integer
            Get
                Return CType(Stimulsoft.Report.StiReport.ChangeType(Me("CANTITATE"),GetType(Integer),true),Integer)
            End Get
        End Property
    End Class
End Class
