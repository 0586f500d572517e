' Defines a typed data source for the report that exposes the columns of a table called wtbl as
' read-only properties. Each property looks up its column by name in the current row through the
' inherited indexer. It passes that value to the inherited ChangeType helper with the target type
' and True, and then casts the result.
Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport
    

    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource


        Public Sub New()
            ' Passes the same string for both base constructor arguments, so both names the base
            ' class takes are wtbl.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property NUME() As String
            Get
                ' Each property follows this pattern. The string must match the column name
                ' exactly, or the lookup reads a different field.
                Return CStr(ChangeType(Me("NUME"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property CNP() As Int64
            Get
                ' Of all the integer columns, only CNP is Int64, so only it can hold values beyond
                ' the Int32 range.
                Return CLng(ChangeType(Me("CNP"), GetType(Int64), True))
            End Get
        End Property

        Public Overridable ReadOnly Property BULETIN_SERIE() As String
            Get
                Return CStr(ChangeType(Me("BULETIN_SERIE"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property BULETIN_NR() As String
            Get
                Return CStr(ChangeType(Me("BULETIN_NR"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DATA_ANG() As Date
            Get
                Return CDate(ChangeType(Me("DATA_ANG"), GetType(Date), True))
            End Get
        End Property

         Public Overridable ReadOnly Property DATA_LICH() As Date
            Get
                Return CDate(ChangeType(Me("DATA_LICH"), GetType(Date), True))
            End Get
        End Property

        Public Overridable ReadOnly Property AN() As Int32
            Get
                Return CInt(ChangeType(Me("AN"), GetType(Int32), True))
            End Get
        End Property

        Public Overridable ReadOnly Property BC() As Int32
            Get
                Return CInt(ChangeType(Me("BC"), GetType(Int32), True))
            End Get
        End Property

        Public Overridable ReadOnly Property CID() As Int32
            Get
                Return CInt(ChangeType(Me("CID"), GetType(Int32), True))
            End Get
        End Property

        Public Overridable ReadOnly Property VEC_LUNI() As Int32
            Get
                Return CInt(ChangeType(Me("VEC_LUNI"), GetType(Int32), True))
            End Get
        End Property

        Public Overridable ReadOnly Property VEC_ANI() As Int32
            Get
                Return CInt(ChangeType(Me("VEC_ANI"), GetType(Int32), True))
            End Get
        End Property
        Public Overridable ReadOnly Property LUNA() As Int32
            Get
                ' To add another column, write a property of this same shape with the column's
                ' exact name in the string.
                Return CInt(ChangeType(Me("LUNA"), GetType(Int32), True))
            End Get
        End Property
    End Class

End Class
