' Gives report expressions typed access to the columns of a table source named "wtbl", nested
' inside the report class. The constructor registers the source's name. Each read-only property
' reads one named column through the Me indexer and converts it with ChangeType to its declared
' type, so the strings must match the table's column names.
Imports System
Imports Stimulsoft.Report

Partial Public Class Lista_repartizare_centre_cost
    Inherits Stimulsoft.Report.StiReport

    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Passes "wtbl" as both arguments of the base table-source constructor.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property VEN() As Decimal
            Get
                ' The column key is a plain string, so a misspelled name is not caught at compile
                ' time.
                Return ChangeType(Me("VEN"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property CHELT() As Decimal
            Get
                Return ChangeType(Me("CHELT"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' DATA converts to Date rather than a number, so this column must hold a value
                ' ChangeType can turn into a date.
                Return ChangeType(Me("DATA"), GetType(Date), True)
            End Get
        End Property

        Public Overridable ReadOnly Property NUMAR() As Long
            Get
                Return ChangeType(Me("NUMAR"), GetType(Long), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                ' Text columns use the same conversion call as numeric ones, so every getter
                ' follows one pattern.
                Return ChangeType(Me("DEN_CF"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_SCC() As Long
            Get
                Return ChangeType(Me("ID_SCC"), GetType(Long), True)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_CF() As Long
            Get
                Return ChangeType(Me("ID_CF"), GetType(Long), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_CCOST() As String
            Get
                Return ChangeType(Me("DEN_CCOST"), GetType(String), True)
            End Get
        End Property

    End Class

End Class
