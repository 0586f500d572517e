' Defines a Stimulsoft report class that carries a typed data source named stoc, which exposes
' each column of the current data row as a read-only property. The nested source class registers
' itself under that name through its base constructor. Each property reads its column by a string
' equal to the property name, converts the raw value with the source's ChangeType helper, then
' casts it with CType to the type that its StiDataColumnAttribute also declares. The properties
' keep no state of their own; they reflect whichever row the report engine has made current.
Partial Public Class Lista_stoc
    Inherits Stimulsoft.Report.StiReport
    
    ''' <summary>
    ''' The report engine supplies the rows, and the properties below only read from the current
    ''' one. A new column needs a property whose attribute type, return type, ChangeType target and
    ''' CType target all agree, as they do in every existing property.
    ''' </summary>
    Public Class stocDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource
        
        Public Sub New()
            ' Both arguments are the literal stoc. Report expressions that refer to this source
            ' depend on that name, so a rename must be matched wherever the name is used.
            MyBase.New("stoc", "stoc")
        End Sub
        
        ''' <summary>
        ''' The attribute tells the dictionary what type the column holds. It is kept equal to the
        ''' property's return type so the declared type and the returned type match.
        ''' </summary>
        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Decimal))>  _
        Public Overridable ReadOnly Property CANT() As Decimal
            Get
                ' The column is found by name through the source's indexer, so the compiler does
                ' not catch a misspelled string. ChangeType converts the raw value toward Decimal,
                ' with true as its third argument in every getter. CType then turns the returned
                ' Object into a Decimal and throws if the value cannot become one.
                Return CType(ChangeType(Me("CANT"),  _
                            GetType(Decimal), true),Decimal)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(String))>  _
        Public Overridable ReadOnly Property DENUMIRE() As String
            Get
                ' Text columns follow the same path. If ChangeType returns Nothing, CType passes
                ' it through unchanged, so callers of the string properties should allow for
                ' Nothing.
                Return CType(ChangeType(Me("DENUMIRE"),  _
                            GetType(String), true),String)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(String))>  _
        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Return CType(ChangeType(Me("ID_PROD"),  _
                            GetType(String), true),String)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(String))>  _
        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return CType(ChangeType(Me("CONT_PROD"),  _
                            GetType(String), true),String)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(String))>  _
        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return CType(ChangeType(Me("DEN_GEST"),  _
                            GetType(String), true),String)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(String))>  _
        Public Overridable ReadOnly Property UM() As String
            Get
                Return CType(ChangeType(Me("UM"),  _
                            GetType(String), true),String)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Decimal))>  _
        Public Overridable ReadOnly Property INTRARE() As Decimal
            Get
                Return CType(ChangeType(Me("INTRARE"),  _
                            GetType(Decimal), true),Decimal)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Decimal))>  _
        Public Overridable ReadOnly Property IESIRE() As Decimal
            Get
                Return CType(ChangeType(Me("IESIRE"),  _
                            GetType(Decimal), true),Decimal)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Decimal))>  _
        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Return CType(ChangeType(Me("PRET_I"),  _
                            GetType(Decimal), true),Decimal)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Decimal))>  _
        Public Overridable ReadOnly Property PRET_EA() As Decimal
            Get
                Return CType(ChangeType(Me("PRET_EA"),  _
                            GetType(Decimal), true),Decimal)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Integer))>  _
        Public Overridable ReadOnly Property ID_GEST() As Integer
            Get
                Return CType(ChangeType(Me("ID_GEST"),  _
                            GetType(Integer), true),Integer)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Short))>  _
        Public Overridable ReadOnly Property ALES() As Short
            Get
                ' Short is the narrowest target here. A stored value such as 40000 lies outside
                ' Short's range of -32768 to 32767, so it cannot be returned as a Short.
                Return CType(ChangeType(Me("ALES"),  _
                            GetType(Short), true),Short)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Long))>  _
        Public Overridable ReadOnly Property IDSGR() As Long
            Get
                ' IDSGR is the only Long column. Narrowing its targets to Integer would reject any
                ' value above 2147483647.
                Return CType(ChangeType(Me("IDSGR"),  _
                            GetType(Long), true),Long)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(String))>  _
        Public Overridable ReadOnly Property DENSUBGR() As String
            Get
                Return CType(ChangeType(Me("DENSUBGR"),  _
                            GetType(String), true),String)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Integer))>  _
        Public Overridable ReadOnly Property PRTVA() As Integer
            Get
                Return CType(ChangeType(Me("PRTVA"),  _
                            GetType(Integer), true),Integer)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Decimal))>  _
        Public Overridable ReadOnly Property PRET1() As Decimal
            Get
                Return CType(ChangeType(Me("PRET1"),  _
                            GetType(Decimal), true),Decimal)
            End Get
        End Property

        <Stimulsoft.Report.Dictionary.StiDataColumnAttribute(GetType(Decimal))>  _
        Public Overridable ReadOnly Property PRET2() As Decimal
            Get
                ' PRET1 and PRET2 differ only in the column name string. When copying a property
                ' to add another column, change the literal as well as the property name, or both
                ' properties will read the same column.
                Return CType(ChangeType(Me("PRET2"),  _
                            GetType(Decimal), true),Decimal)
            End Get
        End Property
    End Class
End Class
