' Exposes each column of a report data source as a typed, read-only property, so report
' expressions can name a field instead of indexing the row by hand. Every getter reads the column
' whose key matches the property name from the source's current row through the inherited indexer,
' then converts that value with StiReport.ChangeType to the declared type, passing True as the
' third argument each time. Nothing is cached, so each read reflects whichever row the report
' engine has the source positioned on. Most columns come back as strings, and only three convert
' to numeric types.
Option Explicit Off
Imports System
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Base
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dialogs
Imports Stimulsoft.Report.Components


Partial Public Class Listapontaj
    Inherits Stimulsoft.Report.StiReport

    Partial Public Class vnzDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        ''' <summary>
        ''' Overridable lets a derived data source change how a column is read. The column key is a
        ''' string literal, so renaming the property alone still reads the old column, and renaming
        ''' the column in the data means editing the literal here.
        ''' </summary>
        Public Overridable ReadOnly Property AM() As String
            Get
                ' Me("AM") calls the data source indexer, which looks the column up by name in the
                ' current row. ChangeType returns an Object, which is narrowed implicitly to the
                ' property's type on return.
                Return StiReport.ChangeType(Me("AM"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' This getter follows the same pattern as AM: the key string and the property name are
        ''' identical, so a report field and a data column are always referred to by the same word.
        ''' </summary>
        Public Overridable ReadOnly Property CAMP_M() As String
            Get
                Return StiReport.ChangeType(Me("CAMP_M"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' This getter reads its own key only. A change to how another column is converted has no
        ''' effect on it.
        ''' </summary>
        Public Overridable ReadOnly Property PRM() As String
            Get
                Return StiReport.ChangeType(Me("PRM"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' The value is returned as text even if the data holds digits, so comparisons on it are
        ''' string comparisons, where "10" sorts before "9".
        ''' </summary>
        Public Overridable ReadOnly Property GRUPA() As String
            Get
                Return StiReport.ChangeType(Me("GRUPA"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' The name is used exactly as the column key. Because the key is a literal, the property
        ''' and the column must agree character for character.
        ''' </summary>
        Public Overridable ReadOnly Property TORENELUC() As String
            Get
                Return StiReport.ChangeType(Me("TORENELUC"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' This getter is independent of the IS series that follows, despite sitting next to it in
        ''' the class.
        ''' </summary>
        Public Overridable ReadOnly Property LP() As String
            Get
                Return StiReport.ChangeType(Me("LP"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' IS1 through IS31 are a run of 31 string columns with consecutive numeric suffixes. Each
        ''' getter reads only its own key, so adding or dropping one of them touches just that
        ''' property.
        ''' </summary>
        Public Overridable ReadOnly Property IS1() As String
            Get
                Return StiReport.ChangeType(Me("IS1"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS2() As String
            Get
                Return StiReport.ChangeType(Me("IS2"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS3() As String
            Get
                Return StiReport.ChangeType(Me("IS3"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS4() As String
            Get
                Return StiReport.ChangeType(Me("IS4"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS5() As String
            Get
                Return StiReport.ChangeType(Me("IS5"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS6() As String
            Get
                Return StiReport.ChangeType(Me("IS6"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS7() As String
            Get
                Return StiReport.ChangeType(Me("IS7"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS8() As String
            Get
                Return StiReport.ChangeType(Me("IS8"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS9() As String
            Get
                Return StiReport.ChangeType(Me("IS9"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' From IS10 on, the suffix has two digits. Keys are matched as exact strings, so "IS10" is
        ''' distinct from any padded form such as "IS010".
        ''' </summary>
        Public Overridable ReadOnly Property IS10() As String
            Get
                Return StiReport.ChangeType(Me("IS10"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS11() As String
            Get
                Return StiReport.ChangeType(Me("IS11"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS12() As String
            Get
                Return StiReport.ChangeType(Me("IS12"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS13() As String
            Get
                Return StiReport.ChangeType(Me("IS13"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS14() As String
            Get
                Return StiReport.ChangeType(Me("IS14"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS15() As String
            Get
                Return StiReport.ChangeType(Me("IS15"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS16() As String
            Get
                Return StiReport.ChangeType(Me("IS16"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS17() As String
            Get
                Return StiReport.ChangeType(Me("IS17"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS18() As String
            Get
                Return StiReport.ChangeType(Me("IS18"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS19() As String
            Get
                Return StiReport.ChangeType(Me("IS19"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' This getter keeps the same shape as the rest of the run: a text value converted to
        ''' String, with no trimming or formatting applied here.
        ''' </summary>
        Public Overridable ReadOnly Property IS20() As String
            Get
                Return StiReport.ChangeType(Me("IS20"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS21() As String
            Get
                Return StiReport.ChangeType(Me("IS21"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS22() As String
            Get
                Return StiReport.ChangeType(Me("IS22"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS23() As String
            Get
                Return StiReport.ChangeType(Me("IS23"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS24() As String
            Get
                Return StiReport.ChangeType(Me("IS24"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS25() As String
            Get
                Return StiReport.ChangeType(Me("IS25"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS26() As String
            Get
                Return StiReport.ChangeType(Me("IS26"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS27() As String
            Get
                Return StiReport.ChangeType(Me("IS27"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS28() As String
            Get
                Return StiReport.ChangeType(Me("IS28"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS29() As String
            Get
                Return StiReport.ChangeType(Me("IS29"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property IS30() As String
            Get
                Return StiReport.ChangeType(Me("IS30"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' IS31 ends the numbered run. The properties after it switch back to individually named
        ''' columns, some of them numeric.
        ''' </summary>
        Public Overridable ReadOnly Property IS31() As String
            Get
                Return StiReport.ChangeType(Me("IS31"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' Unlike the columns above, this one is converted to Integer, so expressions get a number
        ''' usable in arithmetic and comparisons without parsing. A stored 12 comes back as the
        ''' integer 12, not the text "12".
        ''' </summary>
        Public Overridable ReadOnly Property Z_CASAT() As Integer
            Get
                Return StiReport.ChangeType(Me("Z_CASAT"), GetType(Integer), True)
            End Get
        End Property

        ''' <summary>
        ''' This is also an Integer, so sums or differences with Z_CASAT need no conversion in
        ''' report expressions.
        ''' </summary>
        Public Overridable ReadOnly Property ORELP() As Integer
            Get
                Return StiReport.ChangeType(Me("ORELP"), GetType(Integer), True)
            End Get
        End Property

        ''' <summary>
        ''' This value is kept as a String. If the column holds text such as "00123", the report
        ''' receives that same text, whereas converting to a number would give 123.
        ''' </summary>
        Public Overridable ReadOnly Property MARCA() As String
            Get
                Return StiReport.ChangeType(Me("MARCA"), GetType(String), True)
            End Get
        End Property

        ''' <summary>
        ''' Short holds only -32,768 to 32,767, a much narrower range than the Integer columns
        ''' above. A value such as 40,000 would not fit this property's type.
        ''' </summary>
        Public Overridable ReadOnly Property ORE_SOMTEH() As Short
            Get
                Return StiReport.ChangeType(Me("ORE_SOMTEH"), GetType(Short), True)
            End Get
        End Property

    End Class

End Class
