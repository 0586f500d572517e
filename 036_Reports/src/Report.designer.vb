Partial Public Class Report
    Inherits Stimulsoft.Report.StiReport

#Region " Component Designer generated code "

    'WTBL
    Public Class wtblDataSource
        Inherits Stimulsoft.Report.Dictionary.StiDataTableSource

        Public Sub New()
            MyBase.New("wtbl", "wtbl")
        End Sub

        Public Overridable ReadOnly Property PRET_I() As Decimal
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("PRET_I"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property CANTITATE() As Decimal
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("CANTITATE"), GetType(Decimal), True)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_PROD() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("ID_PROD"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property PR_DENUMIRE() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("PR_DENUMIRE"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property UM() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("UM"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property NR_DOC() As Long
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("NR_DOC"), GetType(Long), True)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_GEST() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("ID_GEST"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DATA() As DateTime
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("DATA"), GetType(DateTime), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_CF() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("DEN_CF"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_GEST() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("DEN_GEST"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_PROD() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("CONT_PROD"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property EXPLICATII() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("EXPLICATII"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property POZ() As Integer
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("POZ"), GetType(Integer), True)
            End Get
        End Property

        Public Overridable ReadOnly Property ID_CONSUM() As Long
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("ID_CONSUM"), GetType(Long), True)
            End Get
        End Property

        Public Overridable ReadOnly Property DEN_CONSUM() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("DEN_CONSUM"), GetType(String), True)
            End Get
        End Property

        Public Overridable ReadOnly Property CONT_2() As String
            Get
                Return Stimulsoft.Report.StiReport.ChangeType(Me("CONT_2"), GetType(String), True)
            End Get
        End Property

    End Class


#End Region

End Class
