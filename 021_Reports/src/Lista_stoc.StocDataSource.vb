' Exposes the rows of a report data source called "stoc" as typed, read-only properties so report
' expressions can use them without casting. Each getter reads one column of the source's current
' row through the indexer, passes it to the library's ChangeType conversion, then casts it with
' CDec, CStr or CInt. No state is kept beyond what the base data source holds, so every value
' reflects whichever row the report engine has positioned on when it is read.
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dialogs
Imports System


Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

    ''' <summary>
    ''' Nested in the report class so the report's generated code can reference it; the base
    ''' StiDataTableSource supplies the row indexer and ChangeType used by all getters.
    ''' </summary>
    Public Class stocDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource


        ''' <summary>
        ''' Both constructor arguments are "stoc", so a column lookup fails if the registered table
        ''' is given another name.
        ''' </summary>
        Public Sub New()
            MyBase.New("stoc", "stoc")
        End Sub
        
        ''' <summary>
        ''' If ChangeType yields Nothing for an empty cell, CDec turns it into 0D, so a missing CANT
        ''' reads as zero rather than failing.
        ''' </summary>
        Public Overridable ReadOnly Property CANT() As Decimal
            Get
                ' The column key must match the source column name exactly; a renamed column
                ' breaks only this getter.
                Dim _value As Decimal = CDec(ChangeType(Me("CANT"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
        
        ''' <summary>
        ''' CStr(Nothing) returns Nothing, so string getters like this can hand back Nothing where
        ''' numeric ones give 0.
        ''' </summary>
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Dim _value As String = CStr(ChangeType(Me("DENUMIRE"), GetType(String), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Dim _value As String = CStr(ChangeType(Me("ID_PROD"), GetType(String), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Dim _value As String = CStr(ChangeType(Me("CONT_PROD"), GetType(String), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Dim _value As String = CStr(ChangeType(Me("DEN_GEST"), GetType(String), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property UM() As String
            Get
                Dim _value As String = CStr(ChangeType(Me("UM"), GetType(String), True))
                Return _value
            End Get
        End Property
        
        ''' <summary>
        ''' INTRAT, IESIT, PRET_I, R_I, R_E, PR_TVA and PRET_EAT all follow the same Decimal
        ''' conversion as CANT.
        ''' </summary>
        Public Overridable ReadOnly Property INTRAT() As Decimal
            Get
                Dim _value As Decimal = CDec(ChangeType(Me("INTRAT"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property IESIT() As Decimal
            Get
                Dim _value As Decimal = CDec(ChangeType(Me("IESIT"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Dim _value As Decimal = CDec(ChangeType(Me("PRET_I"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property R_I() As Decimal
            Get
                Dim _value As Decimal = CDec(ChangeType(Me("R_I"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property R_E() As Decimal
            Get
                Dim _value As Decimal = CDec(ChangeType(Me("R_E"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
        
        ''' <summary>
        ''' ALES is the only Integer column; CInt rounds a fractional value to the nearest even
        ''' integer, so 2.5 becomes 2.
        ''' </summary>
        Public Overridable ReadOnly Property ALES() As Integer
            Get
                Dim _value As Integer = CInt(ChangeType(Me("ALES"), GetType(Integer), True))
                Return _value
            End Get
        End Property
        
        ''' <summary>
        ''' ID_GEST is read as text, like ID_PROD.
        ''' </summary>
        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                Dim _value As String = CStr(ChangeType(Me("ID_GEST"), GetType(String), True))
                Return _value
            End Get
        End Property
        
        Public Overridable ReadOnly Property PR_TVA() As Decimal
            Get
                Dim _value As Decimal = CDec(ChangeType(Me("PR_TVA"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last column exposed; a new column needs its own getter in the same pattern.
        ''' </summary>
        Public Overridable ReadOnly Property PRET_EAT() As Decimal
            Get
                Dim _value As Decimal = CDec(ChangeType(Me("PRET_EAT"), GetType(Decimal), True))
                Return _value
            End Get
        End Property
    End Class
End Class
