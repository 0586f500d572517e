' Exposes the rows of the report's data source named wtbl as typed values. The nested class is a
' data table source whose constructor gives it wtbl as both name and alias. Each read-only
' property fetches one column of the current row through the base indexer and converts it with
' StiReport.ChangeType to the property's declared type. Every property therefore reflects
' whichever row the source is positioned on when it is read.
Imports System
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        
        Public Sub New()
            ' The same string is passed as name and alias, so both identify this source
            ' identically.
            MyBase.New("wtbl", "wtbl")
        End Sub
    
        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                ' The indexer key must match the table's column name exactly. The raw value is
                ' converted to Decimal and then cast, so the result reflects only the current row.
                Return CType(StiReport.ChangeType(Me("PRET_I"), GetType(Decimal), true), Decimal)
            End Get
        End Property
    
        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return CType(StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), true), Decimal)
            End Get
        End Property
    
        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Return CType(StiReport.ChangeType(Me("ID_PROD"), GetType(String), true), String)
            End Get
        End Property
    
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                Return CType(StiReport.ChangeType(Me("DENUMIRE"), GetType(String), true), String)
            End Get
        End Property
    
        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(StiReport.ChangeType(Me("UM"), GetType(String), true), String)
            End Get
        End Property
    
        Public Overridable ReadOnly Property NR_DOC() As Integer
            Get
                ' Integer columns use the same conversion. Nothing here catches a value that
                ' ChangeType cannot turn into Integer, so any failure reaches the caller.
                Return CType(StiReport.ChangeType(Me("NR_DOC"), GetType(Integer), true), Integer)
            End Get
        End Property
    
        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                Return CType(StiReport.ChangeType(Me("ID_GEST"), GetType(String), true), String)
            End Get
        End Property
    
        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' Date follows the same pattern. A new column needs a copy of this getter with its
                ' own key and target type.
                Return CType(StiReport.ChangeType(Me("DATA"), GetType(Date), true), Date)
            End Get
        End Property
    
        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                Return CType(StiReport.ChangeType(Me("DEN_CF"), GetType(String), true), String)
            End Get
        End Property
    
        Public Overridable ReadOnly Property CONT_2() As String
            Get
                Return CType(StiReport.ChangeType(Me("CONT_2"), GetType(String), true), String)
            End Get
        End Property
    
        Public Overridable ReadOnly Property EXPLICATII() As String
            Get
                Return CType(StiReport.ChangeType(Me("EXPLICATII"), GetType(String), true), String)
            End Get
        End Property
    
        Public Overridable ReadOnly Property POZ() As Integer
            Get
                ' POZ is read like NR_DOC, as an Integer from the current row.
                Return CType(StiReport.ChangeType(Me("POZ"), GetType(Integer), true), Integer)
            End Get
        End Property
    
    End Class
    
End Class
