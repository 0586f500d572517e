' Exposes the report's "stoc" data table to the report's expressions as typed, read-only columns.
' The nested data source class is built under a single name. Each property looks up one column by
' its literal name through Item, passes the raw value to ChangeType with a target type and True as
' the third argument, then casts the result. A property keeps no state of its own, so its value
' depends on whatever Item returns at the moment it is read.
Option Strict Off
Option Explicit On

Imports System
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing.Printing

Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport

#Region " StiDataSource "
        ''' <summary>
        ''' Every property is Overridable, so a derived data source can replace how any single
        ''' column is read.
        ''' </summary>
        Public Class stocDataSource
            Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

            Public Sub New()
                ' Passes "stoc" as both arguments of the base constructor, and this string must
                ' keep matching the name the report uses for this table.
                MyBase.New("stoc", "stoc")
            End Sub

            Public Overridable ReadOnly Property CANT() as System.Decimal
                Get
                        ' The column key is a literal string, so renaming the property does not
                        ' change which column it reads, and renaming the column means changing
                        ' this string too.
                        Return CType(ChangeType(Me.Item("CANT"),GetType(System.Decimal),True),System.Decimal)
                End Get
            End Property

            Public Overridable ReadOnly Property DENUMIRE() as System.String
                Get
                        ' The string columns follow the same lookup and conversion, differing only
                        ' in the key and the target type.
                        Return CType(ChangeType(Me.Item("DENUMIRE"),GetType(System.String),True),System.String)
                End Get
            End Property

            Public Overridable ReadOnly Property ID_PROD() as System.String
                Get
                        Return CType(ChangeType(Me.Item("ID_PROD"),GetType(System.String),True),System.String)
                End Get
            End Property

            Public Overridable ReadOnly Property CONT_PROD() as System.String
                Get
                        Return CType(ChangeType(Me.Item("CONT_PROD"),GetType(System.String),True),System.String)
                End Get
            End Property

            Public Overridable ReadOnly Property DEN_GEST() as System.String
                Get
                        Return CType(ChangeType(Me.Item("DEN_GEST"),GetType(System.String),True),System.String)
                End Get
            End Property

            Public Overridable ReadOnly Property UM() as System.String
                Get
                        Return CType(ChangeType(Me.Item("UM"),GetType(System.String),True),System.String)
                End Get
            End Property

            Public Overridable ReadOnly Property INTRARE() as System.Decimal
                Get
                        Return CType(ChangeType(Me.Item("INTRARE"),GetType(System.Decimal),True),System.Decimal)
                End Get
            End Property

            Public Overridable ReadOnly Property IESIRE() as System.Decimal
                Get
                        Return CType(ChangeType(Me.Item("IESIRE"),GetType(System.Decimal),True),System.Decimal)
                End Get
            End Property

            Public Overridable ReadOnly Property PRET_I() as System.Decimal
                Get
                        Return CType(ChangeType(Me.Item("PRET_I"),GetType(System.Decimal),True),System.Decimal)
                End Get
            End Property

            Public Overridable ReadOnly Property PRET_EA() as System.Decimal
                Get
                        Return CType(ChangeType(Me.Item("PRET_EA"),GetType(System.Decimal),True),System.Decimal)
                End Get
            End Property

            Public Overridable ReadOnly Property ID_GEST() as System.Int32
                Get
                        ' ID_GEST is the only column converted to Int32, so its stored value must
                        ' be convertible to a 32-bit integer.
                        Return CType(ChangeType(Me.Item("ID_GEST"),GetType(System.Int32),True),System.Int32)
                End Get
            End Property

        End Class
#End Region

End Class
