Partial Public Class Lista_vanzari
    Inherits Stimulsoft.Report.StiReport
    ''' <summary>
    ''' Typed access to the data source registered as "tbl1": each read-only property looks up one
    ''' column by its string name through the base class's indexer, converts the value to the
    ''' property's type and returns it, so report expressions get Decimal, String, Long or Date
    ''' values instead of untyped objects.
    ''' </summary>
    Public Class tbl1DataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            ' The same string is passed as both the name and the alias of the source, and the
            ' report identifies this source by those strings.
            MyBase.New("tbl1", "tbl1")
        End Sub

        Public Overridable ReadOnly Property CANT_PROD_FIN() As Decimal
            Get
                ' Every property below follows this pattern: the raw value is passed to ChangeType
                ' with the target type and True, then cast with the matching CDec, CStr, CLng or
                ' CDate. The column is found only by the quoted string, so renaming the property
                ' does not change which column is read.
                Return CDec(ChangeType(Me("CANT_PROD_FIN"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_PROD_FIN() As String
            Get
                Return CStr(ChangeType(Me("DEN_PROD_FIN"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD_FIN() As Long
            Get
                ' ID_PROD_FIN, ID_PROD_COMP, NR_DOC and NR_FACT are the only columns read as Long.
                ' Quantities and prices are read as Decimal.
                Return CLng(ChangeType(Me("ID_PROD_FIN"), GetType(Long), True))
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CStr(ChangeType(Me("CONT_PROD"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return CStr(ChangeType(Me("DEN_GEST"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property UM_PROD_FIN() As String
            Get
                Return CStr(ChangeType(Me("UM_PROD_FIN"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                Return CLng(ChangeType(Me("NR_DOC"), GetType(Long), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DATA() As Date
            Get
                ' DATA is the only column converted to Date. Every other column in this class is
                ' Decimal, String or Long.
                Return CDate(ChangeType(Me("DATA"), GetType(Date), True))
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Return CDec(ChangeType(Me("PRET_I"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD_COMP() As Long
            Get
                Return CLng(ChangeType(Me("ID_PROD_COMP"), GetType(Long), True))
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_PROD_COMP() As String
            Get
                Return CStr(ChangeType(Me("DEN_PROD_COMP"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property NR_FACT() As Long
            Get
                Return CLng(ChangeType(Me("NR_FACT"), GetType(Long), True))
            End Get
        End Property

        Public Overridable ReadOnly Property CANT_PROD_COMP() As Decimal
            Get
                ' CANT_PROD_COMP and UM_PROD_COMP follow the same quantity-and-unit pairing as
                ' CANT_PROD_FIN and UM_PROD_FIN, so each row has a Decimal amount and a String
                ' unit for both groups.
                Return CDec(ChangeType(Me("CANT_PROD_COMP"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property UM_PROD_COMP() As String
            Get
                Return CStr(ChangeType(Me("UM_PROD_COMP"), GetType(String), True))
            End Get
        End Property

        Public Overridable ReadOnly Property PRET_PF() As Decimal
            Get
                Return CDec(ChangeType(Me("PRET_PF"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property SOM() As Decimal
            Get
                ' SOM, PEN, SAN, ACC, BEN, CHGEN and PR_TVA are all Decimal. Decimal holds base-10
                ' values exactly, so sums of them in the report avoid binary floating-point
                ' rounding.
                Return CDec(ChangeType(Me("SOM"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property PEN() As Decimal
            Get
                Return CDec(ChangeType(Me("PEN"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property SAN() As Decimal
            Get
                Return CDec(ChangeType(Me("SAN"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property ACC() As Decimal
            Get
                Return CDec(ChangeType(Me("ACC"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property BEN() As Decimal
            Get
                Return CDec(ChangeType(Me("BEN"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property CHGEN() As Decimal
            Get
                Return CDec(ChangeType(Me("CHGEN"), GetType(Decimal), True))
            End Get
        End Property

        Public Overridable ReadOnly Property PR_TVA() As Decimal
            Get
                ' To add a column, add a property with the same ChangeType-then-cast shape and the
                ' exact column name.
                Return CDec(ChangeType(Me("PR_TVA"), GetType(Decimal), True))
            End Get
        End Property

    End Class

End Class
