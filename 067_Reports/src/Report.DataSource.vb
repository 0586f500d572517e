' Declares, inside the partial report class, a typed data source for the table registered as
' "wtbl", so report code can read row values as typed properties instead of raw objects. Each
' property passes its column name to the base indexer and hands the result to the inherited
' ChangeType with the target type and True. It then casts the returned object with CInt, CStr or
' CDate. The properties keep no state of their own, so every read depends on the row the base
' source currently exposes through its indexer.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Drawing
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components

Partial Public Class Report
    Inherits StiReport

#Region " StiReport Designer generated code - do not modify"
#End Region

    ''' <summary>
    ''' Every accessor is Overridable, so a derived source can replace how one column is read
    ''' without touching the others.
    ''' </summary>
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' Both the name and the alias given to the base are "wtbl". These strings, not the
            ' class name, are what the base source receives to identify the table, so renaming the
            ' class leaves them unchanged.
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' The string literal, not the property name, selects the column. A literal that
                ' matches no column of the bound table is not caught at compile time, so renaming
                ' a property or a column needs the literal checked by hand.
                Return CStr(ChangeType(Me("DENUMIRE"), GetType(String), True))
            End Get
        End Property
        Public Overridable ReadOnly Property NR_REZERVA() As Integer
            Get
                ' CInt only finishes the cast of the object that ChangeType returns. If that
                ' object were another numeric type, CInt would use banker's rounding, so 2.5
                ' becomes 2 and 3.5 becomes 4. A value outside the Int32 range would throw
                ' OverflowException.
                Return CInt(ChangeType(Me("NR_REZERVA"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property CA() As Integer
            Get
                Return CInt(ChangeType(Me("CA"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property HLG() As Integer
            Get
                Return CInt(ChangeType(Me("HLG"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property TQ() As Integer
            Get
                Return CInt(ChangeType(Me("TQ"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property TH() As Integer
            Get
                Return CInt(ChangeType(Me("TH"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' CDate accepts a Date or a string it can parse as one. Any other object makes it
                ' throw InvalidCastException when the property is read.
                Return CDate(ChangeType(Me("DATA"), GetType(Date), True))
            End Get
        End Property
        Public Overridable ReadOnly Property ID_CONSUM() As Integer
            Get
                Return CInt(ChangeType(Me("ID_CONSUM"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property INR() As Integer
            Get
                Return CInt(ChangeType(Me("INR"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property APTT() As Integer
            Get
                Return CInt(ChangeType(Me("APTT"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property ID_GEST() As Integer
            Get
                Return CInt(ChangeType(Me("ID_GEST"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property FIBRINOGEN() As Integer
            Get
                Return CInt(ChangeType(Me("FIBRINOGEN"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property CREATININA() As Integer
            Get
                Return CInt(ChangeType(Me("CREATININA"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property UREE() As Integer
            Get
                Return CInt(ChangeType(Me("UREE"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property TGP() As Integer
            Get
                Return CInt(ChangeType(Me("TGP"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property TGO() As Integer
            Get
                Return CInt(ChangeType(Me("TGO"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property GLICEMIE() As Integer
            Get
                Return CInt(ChangeType(Me("GLICEMIE"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property BILIRUBINA_D() As Integer
            Get
                Return CInt(ChangeType(Me("BILIRUBINA_D"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property BILIRUBINA_T() As Integer
            Get
                Return CInt(ChangeType(Me("BILIRUBINA_T"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property PROTEINA_R() As Integer
            Get
                Return CInt(ChangeType(Me("PROTEINA_R"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property EX_URINA() As Integer
            Get
                Return CInt(ChangeType(Me("EX_URINA"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property UROCULTURA() As Integer
            Get
                Return CInt(ChangeType(Me("UROCULTURA"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property CULTURI() As Integer
            Get
                Return CInt(ChangeType(Me("CULTURI"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property TESTHIV() As Integer
            Get
                Return CInt(ChangeType(Me("TESTHIV"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property ALTELE() As Integer
            Get
                Return CInt(ChangeType(Me("ALTELE"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property CNP() As String
            Get
                ' This column comes back as String, like DENUMIRE, so its text reaches the report
                ' as stored. No numeric conversion is applied that could drop leading zeros.
                Return CStr(ChangeType(Me("CNP"), GetType(String), True))
            End Get
        End Property
        ''' <summary>
        ''' This property reads a different column name from ALTELE above. Each returns its own
        ''' Integer, and neither depends on the other.
        ''' </summary>
        Public Overridable ReadOnly Property ID_ALTELE() As Integer
            Get
                Return CInt(ChangeType(Me("ID_ALTELE"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property GSANGUIN() As Integer
            Get
                Return CInt(ChangeType(Me("GSANGUIN"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property RH() As Integer
            Get
                Return CInt(ChangeType(Me("RH"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property VSH() As Integer
            Get
                Return CInt(ChangeType(Me("VSH"), GetType(Integer), True))
            End Get
        End Property
        Public Overridable ReadOnly Property BHCG() As Integer
            Get
                Return CInt(ChangeType(Me("BHCG"), GetType(Integer), True))
            End Get
        End Property
        ''' <summary>
        ''' A new column becomes a typed member only by adding a property in this same pattern. Its
        ''' literal must match the column name exactly and its cast must match the type passed to
        ''' ChangeType.
        ''' </summary>
        Public Overridable ReadOnly Property COPRO() As Integer
            Get
                Return CInt(ChangeType(Me("COPRO"), GetType(Integer), True))
            End Get
        End Property
    End Class

End Class
