' Exposes four columns of the report's table data source as typed read-only properties, each
' looking up its value by column name in the current row and converting it through the base
' class's ChangeType before returning it.
Imports Stimulsoft.Base
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base.Localization
Imports Stimulsoft.Base.Serializing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.CrossTab
Imports Stimulsoft.Report.Events
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary
Imports System.Data.OleDb
Imports System.Security.Cryptography

Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region "wtblDataSource"

    Partial Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' The key passed to the indexer must match the column name in the data source exactly; a
        ''' renamed column is only caught when the property is read.
        ''' </summary>
        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return CType(ChangeType(Me("DEN_GEST"), GetType(System.String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_MF() As String
            Get
                Return CType(ChangeType(Me("CONT_MF"), GetType(System.String), True), String)
            End Get
        End Property

        Public Overridable ReadOnly Property VAL_REEEVAL() As Decimal
            Get
                ' Unlike the string columns, this result is a Decimal value type, so if ChangeType
                ' returns Nothing, CType yields 0 rather than Nothing.
                Return CType(ChangeType(Me("VAL_REEEVAL"), GetType(System.Decimal), True), Decimal)
            End Get
        End Property

        Public Overridable ReadOnly Property DENCONT() As String
            Get
                Return CType(ChangeType(Me("DENCONT"), GetType(System.String), True), String)
            End Get
        End Property

    End Class
#End Region

End Class
