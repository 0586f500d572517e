' Exposes a report data source named "wtbl" as a nested class of the report, with one read-only
' typed property per column. Each property looks up its column by name through the base class
' indexer, converts the value with StiReport.ChangeType to the property's type, then casts it. The
' values returned depend on whichever row the base data source is on when a property is read.
#Region "Imports"

Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports Stimulsoft.Base
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components

#End Region

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport


#Region "Fields"
    #Region "DataSource wtbl"
        ''' <summary>
        ''' Derives from the Stimulsoft table source, so the indexer used by every property comes
        ''' from the base class; this class only adds typed accessors.
        ''' </summary>
        Public Class wtblDataSource
            Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

            Public Sub New()
                ' Passes "wtbl" as both name and alias; every property below looks up its column
                ' by a string key, so those keys must match this table's columns.
                MyBase.New("wtbl", "wtbl")
            End Sub

            #Region "Fields"
            ''' <summary>
            ''' Overridable, so a derived source can change how a column is read without changing
            ''' callers.
            ''' </summary>
            Public Overridable ReadOnly Property ID() As Long
                Get
                    Return CType(StiReport.ChangeType(Me("ID"), GetType(Long), True), Long)
                End Get
            End Property
            Public Overridable ReadOnly Property CONTB() As String
                Get
                    Return CType(StiReport.ChangeType(Me("CONTB"), GetType(String), True), String)
                End Get
            End Property
            Public Overridable ReadOnly Property CONTC() As String
                Get
                    Return CType(StiReport.ChangeType(Me("CONTC"), GetType(String), True), String)
                End Get
            End Property
            Public Overridable ReadOnly Property DATA() As Date
                Get
                    Return CType(StiReport.ChangeType(Me("DATA"), GetType(Date), True), Date)
                End Get
            End Property
            Public Overridable ReadOnly Property EXPLICATII() As String
                Get
                    Return CType(StiReport.ChangeType(Me("EXPLICATII"), GetType(String), True), String)
                End Get
            End Property
            ''' <summary>
            ''' Returns the value as Decimal, a fixed-point type, so amounts are not turned into
            ''' binary floating point.
            ''' </summary>
            Public Overridable ReadOnly Property SUMA() As Decimal
                Get
                    Return CType(StiReport.ChangeType(Me("SUMA"), GetType(Decimal), True), Decimal)
                End Get
            End Property
            Public Overridable ReadOnly Property GRUPA() As Long
                Get
                    Return CType(StiReport.ChangeType(Me("GRUPA"), GetType(Long), True), Long)
                End Get
            End Property
            Public Overridable ReadOnly Property POZ() As Long
                Get
                    Return CType(StiReport.ChangeType(Me("POZ"), GetType(Long), True), Long)
                End Get
            End Property
            Public Overridable ReadOnly Property DENUMIRE() As String
                Get
                    Return CType(StiReport.ChangeType(Me("DENUMIRE"), GetType(String), True), String)
                End Get
            End Property
            ''' <summary>
            ''' The other whole-number columns are read as Long, but this one is converted to
            ''' Integer, so it is limited to the 32-bit range.
            ''' </summary>
            Public Overridable ReadOnly Property ORD() As Integer
                Get
                    Return CType(StiReport.ChangeType(Me("ORD"), GetType(Integer), True), Integer)
                End Get
            End Property
            Public Overridable ReadOnly Property IDCF() As Long
                Get
                    Return CType(StiReport.ChangeType(Me("IDCF"), GetType(Long), True), Long)
                End Get
            End Property
            ''' <summary>
            ''' Adding a column means adding a property like this with the same key string and
            ''' target type.
            ''' </summary>
            Public Overridable ReadOnly Property NRDOC() As Long
                Get
                    Return CType(StiReport.ChangeType(Me("NRDOC"), GetType(Long), True), Long)
                End Get
            End Property
            #End Region

        End Class
    #End Region

#End Region


End Class
