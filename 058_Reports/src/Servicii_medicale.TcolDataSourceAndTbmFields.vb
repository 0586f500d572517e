' Gives a Stimulsoft report typed, read-only access to the fields of two table data sources. Each
' property reads the named column of the current row through Item and converts the value with
' ChangeType to the property's declared type, so report expressions get a Decimal, Int32 or String
' instead of a raw object. The properties keep no state of their own. What they return depends on
' which row the data source is positioned on when the report engine evaluates them.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.Dictionary

Partial Public Class Servicii_medicale
    Inherits StiReport

    Partial Public Class tbmDataSource
        Inherits StiDataTableSource
        ''' <summary>
        ''' Each getter follows one pattern. The string passed to Item must match the column name in
        ''' the underlying table, so renaming a property does not change the column it reads.
        ''' </summary>
        Public Overridable ReadOnly Property VAL12 As Decimal
            Get
                Return CType(ChangeType(Me.Item("VAL12"),GetType(Decimal), true), Decimal)
            End Get
        End Property
        ''' <summary>
        ''' LUNA is converted to Int32, while VAL12 and VAL13 are converted to Decimal.
        ''' </summary>
        Public Overridable ReadOnly Property LUNA As Int32
            Get
                Return CType(ChangeType(Me.Item("LUNA"),GetType(Int32), true), Int32)
            End Get
        End Property
        Public Overridable ReadOnly Property VAL13 As Decimal
            Get
                Return CType(ChangeType(Me.Item("VAL13"),GetType(Decimal), true), Decimal)
            End Get
        End Property
    End Class

    Public Class tcolDataSource
        Inherits StiDataTableSource
        ''' <summary>
        ''' Binds this source to its table through the base constructor, passing the same name as
        ''' both arguments. Changing only one of them makes the two names differ.
        ''' </summary>
        Public Sub New()
            MyBase.New("tcol", "tcol")
        End Sub

        ''' <summary>
        ''' C1 through C13 are all converted to String, whatever type the column stores.
        ''' </summary>
        Public Overridable ReadOnly Property C1 As String
            Get
                Return CType(ChangeType(Me.Item("C1"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C2 As String
            Get
                Return CType(ChangeType(Me.Item("C2"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C3 As String
            Get
                Return CType(ChangeType(Me.Item("C3"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C4 As String
            Get
                Return CType(ChangeType(Me.Item("C4"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C5 As String
            Get
                Return CType(ChangeType(Me.Item("C5"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C6 As String
            Get
                Return CType(ChangeType(Me.Item("C6"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C7 As String
            Get
                Return CType(ChangeType(Me.Item("C7"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C8 As String
            Get
                Return CType(ChangeType(Me.Item("C8"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C9 As String
            Get
                Return CType(ChangeType(Me.Item("C9"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C10 As String
            Get
                Return CType(ChangeType(Me.Item("C10"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C11 As String
            Get
                Return CType(ChangeType(Me.Item("C11"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C12 As String
            Get
                Return CType(ChangeType(Me.Item("C12"),GetType(String), true), String)
            End Get
        End Property
        Public Overridable ReadOnly Property C13 As String
            Get
                ' A new column in the table needs another property in this same pattern before
                ' report code can read it by typed name.
                Return CType(ChangeType(Me.Item("C13"),GetType(String), true), String)
            End Get
        End Property
    End Class

End Class
