Option Strict Off
Option Explicit On

Partial Public Class ExportTorbeDex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SAFTDataTable
        Inherits Global.System.Data.TypedTableBase(Of SAFTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAN = New Global.System.Data.DataColumn("AN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAN)
            Me.columnLUNA = New Global.System.Data.DataColumn("LUNA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUNA)
            Me.columnNR_FACTURA = New Global.System.Data.DataColumn("NR_FACTURA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNR_FACTURA)
            Me.columnDATA_FACTURA = New Global.System.Data.DataColumn("DATA_FACTURA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_FACTURA)
            Me.columnPOZITIE = New Global.System.Data.DataColumn("POZITIE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOZITIE)
            Me.columnSUMA_FACTURA = New Global.System.Data.DataColumn("SUMA_FACTURA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMA_FACTURA)
            Me.columnCONT_SUMA = New Global.System.Data.DataColumn("CONT_SUMA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_SUMA)
            Me.columnBAZA_FACTURA = New Global.System.Data.DataColumn("BAZA_FACTURA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAZA_FACTURA)
            Me.columnCONT_BAZA = New Global.System.Data.DataColumn("CONT_BAZA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_BAZA)
            Me.columnTVA_FACTURA = New Global.System.Data.DataColumn("TVA_FACTURA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTVA_FACTURA)
            Me.columnCONT_TVA = New Global.System.Data.DataColumn("CONT_TVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_TVA)
            Me.columnFURNIZOR = New Global.System.Data.DataColumn("FURNIZOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFURNIZOR)
            Me.columnZILE_SCADENTE = New Global.System.Data.DataColumn("ZILE_SCADENTE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZILE_SCADENTE)
            Me.columnPROCENT_TVA = New Global.System.Data.DataColumn("PROCENT_TVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCENT_TVA)
            Me.columnTIP_JURNAL = New Global.System.Data.DataColumn("TIP_JURNAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIP_JURNAL)
            Me.columnTAXARE_INVERSA = New Global.System.Data.DataColumn("TAXARE_INVERSA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXARE_INVERSA)
            Me.columnEXPLICATII = New Global.System.Data.DataColumn("EXPLICATII", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPLICATII)
            Me.columnGRUPA_NOTA = New Global.System.Data.DataColumn("GRUPA_NOTA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA_NOTA)
            Me.columnNR_NIR = New Global.System.Data.DataColumn("NR_NIR", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNR_NIR)
            Me.columnDATA_NIR = New Global.System.Data.DataColumn("DATA_NIR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_NIR)
            Me.columnSUMA_NIR = New Global.System.Data.DataColumn("SUMA_NIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMA_NIR)
            Me.columnBAZA_NIR = New Global.System.Data.DataColumn("BAZA_NIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAZA_NIR)
            Me.columnTVA_NIR = New Global.System.Data.DataColumn("TVA_NIR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTVA_NIR)
            Me.columnCNP_AVANS = New Global.System.Data.DataColumn("CNP_AVANS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNP_AVANS)
            Me.columnMONEDA = New Global.System.Data.DataColumn("MONEDA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONEDA)
            Me.columnCURS = New Global.System.Data.DataColumn("CURS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCURS)
            Me.columnPRET_UNITAR = New Global.System.Data.DataColumn("PRET_UNITAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRET_UNITAR)
            Me.columnCANTITATE = New Global.System.Data.DataColumn("CANTITATE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANTITATE)
            Me.columnDENUMIRE_ARTICOL = New Global.System.Data.DataColumn("DENUMIRE_ARTICOL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDENUMIRE_ARTICOL)
            Me.columnUM = New Global.System.Data.DataColumn("UM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUM)
            Me.columnCOD_NC8 = New Global.System.Data.DataColumn("COD_NC8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOD_NC8)
            Me.columnTAX_CODE = New Global.System.Data.DataColumn("TAX_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAX_CODE)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSAFTRow() As SAFTRow
            Return CType(Me.NewRow,SAFTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SAFTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SAFTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SAFTRowChangedEvent) Is Nothing) Then
                RaiseEvent SAFTRowChanged(Me, New SAFTRowChangeEvent(CType(e.Row,SAFTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SAFTRowChangingEvent) Is Nothing) Then
                RaiseEvent SAFTRowChanging(Me, New SAFTRowChangeEvent(CType(e.Row,SAFTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SAFTRowDeletedEvent) Is Nothing) Then
                RaiseEvent SAFTRowDeleted(Me, New SAFTRowChangeEvent(CType(e.Row,SAFTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SAFTRowDeletingEvent) Is Nothing) Then
                RaiseEvent SAFTRowDeleting(Me, New SAFTRowChangeEvent(CType(e.Row,SAFTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSAFTRow(ByVal row As SAFTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ExportTorbeDex = New ExportTorbeDex()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SAFTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class INTRARIRow
        Inherits Global.System.Data.DataRow
        
        Private tableINTRARI As INTRARIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINTRARI = CType(Me.Table,INTRARIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.ANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AN' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.ANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUNA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.LUNAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LUNA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.LUNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NR_FACTURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.NR_FACTURAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NR_FACTURA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.NR_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_FACTURA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.DATA_FACTURAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA_FACTURA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.DATA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POZITIE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.POZITIEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POZITIE' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.POZITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUMA_FACTURA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.SUMA_FACTURAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMA_FACTURA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.SUMA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_SUMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.CONT_SUMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONT_SUMA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.CONT_SUMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BAZA_FACTURA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.BAZA_FACTURAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAZA_FACTURA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.BAZA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_BAZA() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.CONT_BAZAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONT_BAZA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.CONT_BAZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TVA_FACTURA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.TVA_FACTURAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVA_FACTURA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.TVA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_TVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.CONT_TVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONT_TVA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.CONT_TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FURNIZOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.FURNIZORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FURNIZOR' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.FURNIZORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZILE_SCADENTE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.ZILE_SCADENTEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZILE_SCADENTE' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.ZILE_SCADENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCENT_TVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.PROCENT_TVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCENT_TVA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.PROCENT_TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIP_JURNAL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.TIP_JURNALColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIP_JURNAL' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.TIP_JURNALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TAXARE_INVERSA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.TAXARE_INVERSAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXARE_INVERSA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.TAXARE_INVERSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPLICATII() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.EXPLICATIIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPLICATII' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.EXPLICATIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUPA_NOTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.GRUPA_NOTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA_NOTA' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.GRUPA_NOTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NR_NIR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.NR_NIRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NR_NIR' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.NR_NIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_NIR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.DATA_NIRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA_NIR' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.DATA_NIRColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
